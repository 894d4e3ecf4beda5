using NorleTra.Passport.Common;
using NorleTra.Passport.Common.Content;
using System;
using System.Text;
using Xunit;

public class MessageTests
{
    [Fact]
    public void ContentTravelsThroughEncodeAndDecode()
    {
        var visitor = new VisitorDetailsContent { Id = Guid.NewGuid(), FirstName = "Ann", LastName = "Lee", PersonType = PersonType.Visitor };

        var decoded = Message.Decode(Message.Encode(Message.Create(MessageType.NewVisitor, visitor)));

        Assert.Equal(MessageType.NewVisitor, decoded.Type);
        var back = decoded.GetData<VisitorDetailsContent>();
        Assert.Equal(visitor.Id, back.Id);
        Assert.Equal("Lee", back.LastName);
    }

    [Fact]
    public void TextContentIsSentAsItIs()
    {
        Assert.Equal("plain", Message.Create(MessageType.Wait, "plain").Data);
        var error = Message.Decode(Message.Encode(Message.Error("no printer")));
        Assert.Equal(MessageType.Error, error.Type);
        Assert.Equal("no printer", error.Data);
    }

    [Fact]
    public void BadInputDecodesToNullAndAnEmptyPayloadToDefault()
    {
        Assert.Null(Message.Decode(Encoding.UTF8.GetBytes("{not json")));
        Assert.Null(Message.Decode(null));
        Assert.Null(new Message { Data = " " }.GetData<VisitorDetailsContent>());
    }
}
