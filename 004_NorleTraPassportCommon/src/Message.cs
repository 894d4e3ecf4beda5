/*
 * Wraps a payload as a MessageType plus a string Data field. Create fills Data, Encode writes the
 * whole envelope as UTF-8 JSON, Decode reads it back, and GetData<T> parses Data into the payload
 * type.
 */
using NorleTra.Passport.Common.Content;
using Newtonsoft.Json;
using System;

namespace NorleTra.Passport.Common
{
    /// <summary>
    /// Under Json.NET defaults these values are written as numbers, so inserting or reordering
    /// members changes what peers read.
    /// </summary>
    public enum MessageType
    {
        Error,
        Register,
        RegistrationSuccessful,
        RegistrationFailed,
        Wait,
        NewVisitor,
        VisitorSignedIn,
        QRCodeRegister,
        QRCodeRegistrationSuccessful,
        QRCodeRegistrationFailed,
        Heartbeat,
        VisitorSignedOut,
        RequestVisitorSignOut,
        VisitorSignInCancelled,
        Sync,
        CheckAssociatedRecords,
        AssociatedRecordFound
    }

    public class Message
    {
        public MessageType Type { get; set; }

        public string Data { get; set; }

        public static Message Error(string error)
        {
            return new Message
            {
                Type = MessageType.Error,
                Data = error
            };
        }

        public T GetData<T>()
        {
            // Null, empty or whitespace Data gives default(T) rather than a parse error.
            if(string.IsNullOrWhiteSpace(Data))
                return default(T);

            return JsonConvert.DeserializeObject<T>(Data);
        }

        public static Message Create(MessageType type, object content)
        {
            // An object that does not override ToString returns its type's full name, and only
            // that object is JSON-serialized. A string, or a type with its own ToString, is sent
            // as that text, and null content leaves Data null.
            string data = content?.ToString();
            if(data != null && data == content.GetType().FullName)
            {
                data = JsonConvert.SerializeObject(content);
            }
            return new Message
            {
                Type = type,
                Data = data
            };
        }

        public static Message Decode(byte[] data)
        {
            try
            {
                string encoded = System.Text.Encoding.UTF8.GetString(data, 0, data.Length);
                return JsonConvert.DeserializeObject<Message>(encoded);
            }
            catch
            {
                // Any failure, whether null input or malformed JSON, returns null instead of
                // throwing.
                return null;
            }
        }

        public static byte[] Encode(Message message)
        {
            string encoded = JsonConvert.SerializeObject(message);
            return System.Text.Encoding.UTF8.GetBytes(encoded);
        }
    }
}
