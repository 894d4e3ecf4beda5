/*
 * Checks the Message envelope that the kiosk and the service exchange. Create serialises content
 * into Data, Encode and Decode turn the envelope into bytes and back, and GetData reads the
 * content out as a given type. The tests cover round trips, plain text data, bad or empty input
 * and the exact wire form of enums and nested content.
 */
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
        // A string is stored in Data as it is, not wrapped as a JSON string.
        Assert.Equal("plain", Message.Create(MessageType.Wait, "plain").Data);
        var error = Message.Decode(Message.Encode(Message.Error("no printer")));
        Assert.Equal(MessageType.Error, error.Type);
        Assert.Equal("no printer", error.Data);
    }

    [Fact]
    public void BadInputDecodesToNullAndAnEmptyPayloadToDefault()
    {
        // Malformed JSON and null input give null instead of throwing.
        Assert.Null(Message.Decode(Encoding.UTF8.GetBytes("{not json")));
        Assert.Null(Message.Decode(null));
        // Whitespace-only Data gives the type's default, which is null for this class.
        Assert.Null(new Message { Data = " " }.GetData<VisitorDetailsContent>());
    }

    // The kiosk and the service agree on the wire form: enums as their numbers, nested content as JSON objects.
    [Fact]
    public void NestedContentAndEnumsTravelInTheAgreedWireForm()
    {
        var cancel = new CancellationContent
        {
            Type = CancellationType.NoPersonnelRecord,
            CoreInfo = new CoreInfo { EntityId = 7, HardwareId = "HW-1", EntityName = "Front desk" },
            VisitorDetails = new VisitorDetailsContent { ConnnectionId = "c-9", PersonType = PersonType.Personnel }
        };

        var message = Message.Create(MessageType.VisitorSignInCancelled, cancel);
        string wire = Encoding.UTF8.GetString(Message.Encode(message));

        // The envelope's message type appears as the number 13, and Data begins with the
        // cancellation type as the number 3, because Data is itself JSON text.
        Assert.StartsWith("{\"Type\":13,", wire);
        Assert.StartsWith("{\"Type\":3,", message.Data);
        // ConnnectionId is matched with its spelling as it stands, since that is the property name
        // on the wire.
        Assert.Contains("\"ConnnectionId\":\"c-9\"", message.Data);
        var back = Message.Decode(Encoding.UTF8.GetBytes(wire)).GetData<CancellationContent>();
        Assert.Equal(CancellationType.NoPersonnelRecord, back.Type);
        Assert.Equal("Front desk", back.CoreInfo.EntityName);
        Assert.Equal("c-9", back.VisitorDetails.ConnnectionId);
    }
}
