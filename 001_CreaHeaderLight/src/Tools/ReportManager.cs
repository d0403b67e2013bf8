/*
 * Collects the TextLoggerMessage events published on the event aggregator and appends them to a
 * report file in batches. The single instance registers its handler when it is constructed. The
 * handler only enqueues into a static ConcurrentQueue, and a static timer firing every 500 ms
 * drains that queue into the file. The queue, path and timer are static, so all callers share one
 * file and one writer.
 */
using CreaHeader_Light.EventAggregator;
using CreaHeader_Light.EventAggregator.Messages;
using System;
using System.Collections.Concurrent;
using System.IO;
using System.Threading;
using System.Timers;

namespace CreaHeader_Light.Tools
{
    public class ReportManager
    {
        #region Fields

        private static ConcurrentQueue<TextLoggerMessage> _listMessagesToWrite = new ConcurrentQueue<TextLoggerMessage>();
        private static string _pathReportFileName = String.Empty;
        private static System.Timers.Timer _timerDequeue = new System.Timers.Timer();
        private EventAggregator.EventAggregator _eventAggregator;
        #endregion

        #region Contructors

        protected ReportManager(string pathReportFileName)
        {
            _pathReportFileName = pathReportFileName;
            _timerDequeue.Elapsed += _timerDequeue_Elapsed;
            _timerDequeue.Interval = 500; // Tempo in millisencodi

            InitializeEventAggregator();
            Start();
        }

        #endregion

        #region Instance

        protected static ReportManager _instance = null;

        /// <summary>
        /// Ritorna l'istanza del'Report Manager
        /// </summary>
        /// <returns>Istanza del Report Manager.</returns>
        public static ReportManager GetInstance(string pathReport)
        {
            // The path is used only on the first call; later calls return the existing instance
            // and ignore pathReport.
            if (_instance == null)
            {
                _instance = new ReportManager(pathReport);
            }

            return _instance;
        }

        #endregion

        #region Methods


        private void InitializeEventAggregator()
        {
            _eventAggregator = EventAggregator.EventAggregator.GetInstance();
            _eventAggregator.RegisterHandler<TextLoggerMessage>(LogMessageHandler);
        }

        /// <summary>
        /// Inizializza il timer e inizia il dequeue
        /// </summary>
        protected void Start()
        {
            _timerDequeue.Start();
        }

        /// <summary>
        /// Ferma il task che scrive i messaggi su file
        /// </summary>
        protected void Stop()
        {
            // Waits ten seconds, about twenty 500 ms ticks, during which the timer keeps draining
            // the queue, and only then stops it.
            Thread.Sleep(10000);
            _timerDequeue.Stop();
        }

        private void _timerDequeue_Elapsed(object sender, ElapsedEventArgs e)
        {
            WriteOnFile();
        }

        /// <summary>
        /// Aggiunge il messaggio da scrivere su file alla coda
        /// </summary>
        /// <param name="message"></param>
        protected void AddMessage(TextLoggerMessage message)
        {
            _listMessagesToWrite.Enqueue(message);
        }

        /// <summary>
        /// Scrive gli eventi memorizzati su file
        /// </summary>
        private void WriteOnFile()
        {
            // Stopping the timer during the write keeps ticks from overlapping on the same file.
            // The finally block restarts it even if opening or writing the file throws.
            _timerDequeue.Stop();
            // Only the messages queued at this moment are written; anything queued during the
            // write waits for the next tick.
            var count = _listMessagesToWrite.Count;
  

            
            Console.WriteLine(_pathReportFileName);
            try
            {
            // Opens the file in append mode, creating it if it is missing, and closes it after
            // each batch.
            using (StreamWriter file = new StreamWriter(_pathReportFileName, true))
            {
                for (int i = 0; i < count; i++)
                {
                    if (_listMessagesToWrite.TryDequeue(out TextLoggerMessage message))
                    {
                        if (message.IsDisplayDateTime == false)
                        {
                            file.WriteLine(message.Description ?? "");


                            
                        }
                        else
                        {
                            // Date is nullable, so a message with IsDisplayDateTime set must carry
                            // a Date, or Value throws.
                            file.WriteLine(message.Date.Value + ": " + message.Description);
                        }
                    }
                    else
                        Console.WriteLine("NO DEQUEUE!!!!!!!!!!");
                }
            }
            }
            finally
            {
            _timerDequeue.Start();
            }
        }

        private void LogMessageHandler(TextLoggerMessage message)
        {
            AddMessage(message);
        }

        #endregion
    }
}
