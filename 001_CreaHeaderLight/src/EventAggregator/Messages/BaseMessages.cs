/*
 * Defines payloads for the event aggregator: a base message with time, description and sender, and
 * start, stop and text-log messages built on it.
 */
using System;

namespace CreaHeader_Light.EventAggregator.Messages
{
    public class BaseMessage
    {
        public BaseMessage()
        {
            // Stamps the local creation time and sets empty strings, so Description and Sender are
            // not null unless a caller overwrites them. Date is nullable but starts set.
            Date = DateTime.Now;
            Description = String.Empty;

            Sender = String.Empty;
        }

        public DateTime? Date { get; set; }
        public string Description { get; set; }

        public string Sender { get; set; }
    }

    public class StartMessage : BaseMessage
    {
        public string Operation { get; set; }
    }

    public class StopMessage : BaseMessage
    {
        public string Operation { get; set; }
    }

    public class TextLoggerMessage : BaseMessage
    {
        public bool IsError { get; set; }

        public string Header { get; set; }

        public bool IsDisplayDateTime { get; set; }
    }
}
