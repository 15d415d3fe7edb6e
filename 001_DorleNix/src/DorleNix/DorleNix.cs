/*
 * Runs as a Windows service that logs its start and stop through a log service rooted at the
 * application base directory, and on each timer tick builds an SMS service on that same directory
 * and awaits its send.
 */
using System;
using System.ServiceProcess;
using System.Timers;
using BusinessLayer.Services;

namespace DorleNix {
    public partial class DorleNix : ServiceBase {
        string path;
        ILogService logService;
        private Timer timer = new Timer();
        public DorleNix() {
            path = AppDomain.CurrentDomain.BaseDirectory;
            logService = new LogService(path);
            InitializeComponent();
        }
        protected override void OnStart(string[] args) {
            logService.Log("Service is started at " + DateTime.Now.ToString());

            timer.Elapsed += new ElapsedEventHandler(OnElapsedTime);
            // The interval is in milliseconds: 1000 * 10 = 10000, which is ten seconds between
            // ticks.
            timer.Interval = 1000 * 10;
            timer.Enabled = true;
        }
        private async void OnElapsedTime(object sender, ElapsedEventArgs e) {
            // Stops the timer while the send is awaited and restarts it only after the send
            // returns.
            this.timer.Enabled = false;
            ISmsService service = new SmsService(path);
            await service.SendSms();
            this.timer.Enabled = true;
        }
        protected override void OnStop() {
            logService.Log("Service is stopped at " + DateTime.Now.ToString());
        }
    }
}
