/*
 * Hosts the main window. It sets up Serilog file logging, subscribes to event-aggregator messages
 * and shows selected log lines in the txtLog text box. Text log messages may arrive from any
 * thread, so they are filtered and pushed onto a static concurrent queue. A one-second timer
 * drains that queue and appends the text on the UI thread. An error counter is shared across
 * handlers: it is reset on StartMessage and checked when a header containing "STOP" arrives.
 * Processing runs on a background task, and closing is refused while the view model reports it is
 * running.
 */
using Serilog;

using System;
using System.Collections.Concurrent;
using System.Linq;
using System.Threading.Tasks;
using System.Timers;
using System.Windows;
using System.Windows.Controls;

using CreaHeader_Light.ViewModels;
using CreaHeader_Light.EventAggregator.Messages;


namespace CreaHeader_Light
{
    /// <summary>
    /// Interaction logic for MainWindow.xaml
    /// </summary>
    public partial class MainWindow : Window
    {
        MainViewModel _vm;
        EventAggregator.EventAggregator _eventAggregator;

        /// <summary>
        /// Static and thread-safe because the handler enqueues from the sender's thread while the
        /// timer callback dequeues on a thread-pool thread.
        /// </summary>
        static ConcurrentQueue<string> _listMessagesToWrite = new ConcurrentQueue<string>();

        /// <summary>
        /// System.Timers.Timer raises Elapsed on a thread-pool thread, which is why WriteOnTextLog
        /// reaches txtLog only through the Dispatcher.
        /// </summary>
        static Timer _timerDequeueLog = new Timer();

        /// <summary>
        /// Counts errors since the last StartMessage and decides whether the STOP header gets the
        /// extra notice.
        /// </summary>
        static int _errorsCounter;


        public MainWindow()
        {
            InitializeComponent();

            InitializeSerilog();
            InitializeEventAggregator();

            _vm = new MainViewModel();
            DataContext = _vm;

            _errorsCounter = 0;

            _timerDequeueLog.Elapsed += _timerDequeueLog_Elapsed;
            _timerDequeueLog.Interval = 1000;
            _timerDequeueLog.Start();
        }

        private void InitializeSerilog()
        {
            // The rolling sink fills in {Date}, and the hhmmss suffix (12-hour clock) separates
            // runs started on the same day. Each file is capped at 1 GiB and 31 files are kept.
            Log.Logger = new LoggerConfiguration()
                .WriteTo.RollingFile("CreaHeader_Light-{Date}-" + DateTime.Now.ToString("hhmmss") + ".log",
                    outputTemplate: "{Timestamp:yyyy-MM-dd HH:mm:ss.fff zzz} [{Level}] {Message}{NewLine}{Exception}",
                    fileSizeLimitBytes: 1073741824L,
                    retainedFileCountLimit: 31)
                .MinimumLevel.Debug()
                .CreateLogger();
        }

        private void InitializeEventAggregator()
        {
            _eventAggregator = EventAggregator.EventAggregator.GetInstance();
            _eventAggregator.RegisterHandler<TextLoggerMessage>(TextLoggerMessageHandler);
            _eventAggregator.RegisterHandler<StartMessage>(StartMessageHandler);
            _eventAggregator.RegisterHandler<StopMessage>(StopMessageHandler);
        }

        private void TextLoggerMessageHandler(TextLoggerMessage message)
        {
            string line = string.Empty;

            // Error messages only raise the counter and never produce a line. Other messages are
            // shown only when they have a Header, and their Description is scanned for "ERROR" but
            // not displayed.
            if(message.IsError == false)
            {
                if(string.IsNullOrEmpty(message.Description) == false && message.Description.Contains("ERROR"))
                {
                    _errorsCounter++;
                }

                if(string.IsNullOrEmpty(message.Header) == false)
                {
                    // When IsDisplayDateTime is true, Date must have a value. Without the date the
                    // line starts with a single space.
                    line = (message.IsDisplayDateTime ? message.Date.Value.ToString("G") : "") + " " + message.Header + "\n";

                    if(message.Header.Contains("STOP") && _errorsCounter != 0)
                    {
                        line += "\nSi sono verificari degli errori\nPer i dettagli consultare il file di log\n\n";
                    }
                }
            }
            else
                _errorsCounter++;

            if(string.IsNullOrEmpty(line) == false)
                _listMessagesToWrite.Enqueue(line);
        }

        private void _timerDequeueLog_Elapsed(object sender, ElapsedEventArgs e)
        {
            WriteOnTextLog();
        }

        private void WriteOnTextLog()
        {
            // Stopping the timer while draining keeps a slow tick from overlapping the next one.
            _timerDequeueLog.Stop();

            // The count is taken once, so lines enqueued during the loop wait for the next tick.
            int numMessages = _listMessagesToWrite.Count;

            string textToWrite = string.Empty;
            for (int i = 0; i < numMessages; i++)
            {
                string lineToAppend;
                if (_listMessagesToWrite.TryDequeue(out lineToAppend))
                {
                    textToWrite += lineToAppend;
                }
                else
                    Console.WriteLine("NO DEQUEUE!!!!!!!!!!");
            }

            // BeginInvoke queues the append asynchronously, so the timer thread does not wait for
            // the UI.
            this.Dispatcher.BeginInvoke(
                new Action(() =>
                {
                    txtLog.Text += textToWrite;

                    ReduceTextBox(txtLog);
                }));

            _timerDequeueLog.Start();
        }

        private void ReduceTextBox(TextBox txtBox)
        {
            int maxSize = 50000;
            int sizeToReduce = 10000;

            // For example, with 50001 characters and the first newline at index 20, the search
            // starts at 10021. If the next newline is at 10050, the result is the first 21
            // characters, a dotted line, then the text from 10051 onward.
            if (txtBox.Text.Length > maxSize)
            {
                int firstN = txtBox.Text.IndexOf("\n");
                int secondN = txtBox.Text.IndexOf("\n", firstN + sizeToReduce + 1);

                txtBox.Text = txtBox.Text.Substring(0, firstN + 1) + "................\n" + txtBox.Text.Substring(secondN + 1);
            }
        }

        private void StartMessageHandler(StartMessage message)
        {
            _errorsCounter = 0;
        }

        private void StopMessageHandler(StopMessage message)
        {
            
        }

        #region UI EVENTS
        private void txtLog_TextChanged(object sender, TextChangedEventArgs e)
        {
            // Each append fires this handler, so the view follows new lines only while the box is
            // checked.
            if (chkAutoScroll.IsChecked.Value == true)
            {
                txtLog.ScrollToEnd();
            }
        }

        private void btnStartCreaHeadrPratiche_Click(object sender, RoutedEventArgs e)
        {
            // Disabling the button stops a second Start from being launched.
            btnStartCreaHeadrPratiche.IsEnabled = false;

            // Running Start off the UI thread keeps the Dispatcher free to process the queued log
            // appends.
            Task task = new Task(() => {
                _vm.Start();
            });

            task.Start();
        }

        private void btnStopCreaHeadrPratiche_Click(object sender, RoutedEventArgs e)
        {
            _vm.Stop();
        }

        private void miExit_Click(object sender, RoutedEventArgs e)
        {
            if (_vm.IsRunning == false)
                Application.Current.Shutdown();
            else
                MessageBox.Show("Non puoi chiudere l'applicazione in running", "ALT!", MessageBoxButton.OK, MessageBoxImage.Asterisk);
        }

        private void miInfo_Click(object sender, RoutedEventArgs e)
        {
            MessageBox.Show(System.Reflection.Assembly.GetExecutingAssembly().GetName().Name + " - " + System.Reflection.Assembly.GetExecutingAssembly().GetName().Version.ToString(), "Info", MessageBoxButton.OK, MessageBoxImage.Asterisk);
        }

        #endregion UI EVENTS

        protected override void OnClosing(System.ComponentModel.CancelEventArgs e)
        {
            // Setting Cancel keeps the window open while the view model is running.
            if (_vm.IsRunning == true)
            {
                base.OnClosing(e);
                e.Cancel = true;

                MessageBox.Show("Non puoi chiudere l'applicazione in running", "ALT!", MessageBoxButton.OK, MessageBoxImage.Asterisk);
            }
        }

        private void btnClose_Click(object sender, RoutedEventArgs e)
        {
            // While running, the click does nothing and shows no message, unlike miExit_Click.
            if (_vm.IsRunning == false)
                Application.Current.Shutdown();
        }
    }
}
