/*
 * The one event aggregator of the program: handlers are registered per message type, SendMessage
 * calls them at once on the sender's thread (the Parallel.ForEach workers too), PostMessage hands
 * the call to the thread pool.
 */
using System;
using System.Collections.Generic;
using System.Threading;

namespace CreaHeader_Light.EventAggregator
{
    public class EventAggregator : IEventAggregator
    {
        /// <summary>
        /// Created eagerly by the static initializer, so every GetInstance call returns this one
        /// object and all senders and handlers share one handler table.
        /// </summary>
        private static readonly EventAggregator _instance = new EventAggregator();
        /// <summary>
        /// Keyed by the static type argument T, not the runtime type:
        /// SendMessage&lt;object&gt;("x") reaches no Action&lt;string&gt; handler. A list may hold
        /// the same delegate twice and stays in the table when emptied.
        /// </summary>
        private readonly Dictionary<Type, List<Delegate>> _handlers = new Dictionary<Type, List<Delegate>>();
        private readonly object _lock = new object();

        protected EventAggregator()
        {
        }

        public static EventAggregator GetInstance()
        {
            return _instance;
        }

        public void SendMessage<T>(T message)
        {
            Delegate[] handlers;
            lock (_lock)
            {
                List<Delegate> list;
                if (!_handlers.TryGetValue(typeof(T), out list))
                {
                    return;
                }
                // Copying under the lock lets handlers run unlocked, so a handler may register or
                // unregister; such changes apply from the next message.
                handlers = list.ToArray();
            }

            foreach (Action<T> handler in handlers)
            {
                // A throwing handler stops the remaining ones, and the exception goes to the
                // sender.
                handler(message);
            }
        }

        public void PostMessage<T>(T message)
        {
            // Returns at once; the handlers run later on a pool thread, and posted messages have
            // no guaranteed order.
            ThreadPool.QueueUserWorkItem(_ => SendMessage(message));
        }

        public Action<T> RegisterHandler<T>(Action<T> eventHandler)
        {
            lock (_lock)
            {
                List<Delegate> list;
                if (!_handlers.TryGetValue(typeof(T), out list))
                {
                    list = new List<Delegate>();
                    _handlers.Add(typeof(T), list);
                }
                list.Add(eventHandler);
            }
            return eventHandler;
        }

        public void UnregisterHandler<T>(Action<T> eventHandler)
        {
            lock (_lock)
            {
                List<Delegate> list;
                if (_handlers.TryGetValue(typeof(T), out list))
                {
                    // Removes only the first matching delegate, so a handler registered twice
                    // needs two calls.
                    list.Remove(eventHandler);
                }
            }
        }
    }
}
