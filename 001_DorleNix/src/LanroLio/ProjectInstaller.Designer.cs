namespace LanroLio {
    partial class ProjectInstaller {
        /// <summary>
        /// Required designer variable.
        /// </summary>
        private System.ComponentModel.IContainer components = null;

        /// <summary>
        /// Clean up any resources being used.
        /// </summary>
        /// <param name="disposing">true if managed resources should be disposed; otherwise, false.</param>
        protected override void Dispose(bool disposing) {
            if (disposing && (components != null)) {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        #region Component Designer generated code

        /// <summary>
        /// Required method for Designer support - do not modify
        /// the contents of this method with the code editor.
        /// </summary>
        private void InitializeComponent() {
            this.DorleNixProcessInstaller = new System.ServiceProcess.ServiceProcessInstaller();
            this.DorleNixInstaller = new System.ServiceProcess.ServiceInstaller();
            // 
            // DorleNixProcessInstaller
            // 
            this.DorleNixProcessInstaller.Account = System.ServiceProcess.ServiceAccount.LocalSystem;
            this.DorleNixProcessInstaller.Password = null;
            this.DorleNixProcessInstaller.Username = null;
            // 
            // DorleNixInstaller
            // 
            this.DorleNixInstaller.DisplayName = "DorleNix";
            this.DorleNixInstaller.ServiceName = "DorleNix";
            this.DorleNixInstaller.StartType = System.ServiceProcess.ServiceStartMode.Automatic;
            // 
            // ProjectInstaller
            // 
            this.Installers.AddRange(new System.Configuration.Install.Installer[] {
            this.DorleNixProcessInstaller,
            this.DorleNixInstaller});

        }

        #endregion

        private System.ServiceProcess.ServiceProcessInstaller DorleNixProcessInstaller;
        private System.ServiceProcess.ServiceInstaller DorleNixInstaller;
    }
}
