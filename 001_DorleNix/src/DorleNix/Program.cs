using System.ServiceProcess;

namespace DorleNix {
    static class Program {
        /// <summary>
        /// The main entry point for the application.
        /// </summary>
        static void Main() {
            ServiceBase[] ServicesToRun = new ServiceBase[]
            {
                new DorleNix()
            };
            // Blocks, letting the service control manager start and stop these services.
            ServiceBase.Run(ServicesToRun);
        }
    }
}
