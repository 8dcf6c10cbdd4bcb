namespace PasswordstateService
{
    [global::System.ComponentModel.RunInstaller(true)]
    public class ProjectInstaller : System.Configuration.Install.Installer
    {
        public ProjectInstaller()
        {
            InitializeComponent();
        }

        [global::System.Diagnostics.DebuggerNonUserCode()]
        protected override void Dispose(bool disposing)
        {
            try
            {
                if (disposing && components != null)
                    components.Dispose();
            }
            finally
            {
                base.Dispose(disposing);
            }
        }

        [global::System.Diagnostics.DebuggerStepThrough()]
        private void InitializeComponent()
        {
            ServiceProcessInstaller1 = new global::System.ServiceProcess.ServiceProcessInstaller();
            ServiceInstaller1 = new global::System.ServiceProcess.ServiceInstaller();
            ServiceProcessInstaller1.Account = global::System.ServiceProcess.ServiceAccount.LocalSystem;
            ServiceProcessInstaller1.Password = null;
            ServiceProcessInstaller1.Username = null;
            ServiceInstaller1.Description = "Passwordstate Service";
            ServiceInstaller1.ServiceName = "Passwordstate Service";
            ServiceInstaller1.StartType = global::System.ServiceProcess.ServiceStartMode.Automatic;
            Installers.AddRange(new global::System.Configuration.Install.Installer[] { ServiceProcessInstaller1, ServiceInstaller1 });
        }

        private global::System.ComponentModel.IContainer components;

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("ServiceProcessInstaller1")]
        private global::System.ServiceProcess.ServiceProcessInstaller _ServiceProcessInstaller1;

        internal virtual global::System.ServiceProcess.ServiceProcessInstaller ServiceProcessInstaller1
        {
            get
            {
                return _ServiceProcessInstaller1;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _ServiceProcessInstaller1 = value;
            }
        }

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
        [global::System.Runtime.CompilerServices.AccessedThroughProperty("ServiceInstaller1")]
        private global::System.ServiceProcess.ServiceInstaller _ServiceInstaller1;

        internal virtual global::System.ServiceProcess.ServiceInstaller ServiceInstaller1
        {
            get
            {
                return _ServiceInstaller1;
            }

            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _ServiceInstaller1 = value;
            }
        }
    }
}
