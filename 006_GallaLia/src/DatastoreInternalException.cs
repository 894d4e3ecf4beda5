/*
 * Exception offering the standard constructors and the response URI of any wrapped WebException.
 */
using System;

namespace GallaLia
{
    public class DatastoreInternalException : Exception
    {
        /// <summary>
        /// Null unless InnerException is a WebException that received a response.
        /// </summary>
        public Uri ResponseUri => (InnerException as System.Net.WebException)?.Response?.ResponseUri;

        public DatastoreInternalException()
        {
        }


        public DatastoreInternalException(string message) : base(message)
        {
        }


        public DatastoreInternalException(string message, Exception innerException) : base(message, innerException)
        {
        }
    }
}
