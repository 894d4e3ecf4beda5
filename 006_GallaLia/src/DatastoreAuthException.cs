/*
 * Exception that exposes the response URI of a wrapped WebException, if there is one.
 */
using System;

namespace GallaLia
{
    public class DatastoreAuthException : Exception
    {
        /// <summary>
        /// Null if the inner exception is missing, is not a WebException, or has no response.
        /// </summary>
        public Uri ResponseUri => (InnerException as System.Net.WebException)?.Response?.ResponseUri;

        public DatastoreAuthException()
        {
        }


        public DatastoreAuthException(string message) : base(message)
        {
        }


        public DatastoreAuthException(string message, Exception innerException) : base(message, innerException)
        {
        }
    }
}
