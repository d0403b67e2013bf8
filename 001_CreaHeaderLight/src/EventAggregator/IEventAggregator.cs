/*
 * Declares sending, posting, registering and unregistering handlers for messages, each keyed by
 * the message type T.
 */
using System;

namespace CreaHeader_Light.EventAggregator
{
    public interface IEventAggregator
    {
        void SendMessage<T>(T message);

        void PostMessage<T>(T message);

        Action<T> RegisterHandler<T>(Action<T> eventHandler);

        void UnregisterHandler<T>(Action<T> eventHandler);
    }
}
