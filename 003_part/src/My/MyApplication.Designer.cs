using System;
using System.Diagnostics;
using Microsoft.VisualBasic.ApplicationServices;

namespace プロジェクト例_着陸_.My
{
    internal partial class MyApplication : WindowsFormsApplicationBase
    {
        [DebuggerStepThrough()]
        public MyApplication() : base(AuthenticationMode.Windows)
        {
            IsSingleInstance = false;
            EnableVisualStyles = true;
            SaveMySettingsOnExit = true;
            ShutdownStyle = ShutdownMode.AfterMainFormCloses;
        }

        [DebuggerStepThrough()]
        protected override void OnCreateMainForm()
        {
            MainForm = new ScreenForm();
        }

        [STAThread()]
        internal static void Main(string[] Args)
        {
            MyProject.Application.Run(Args);
        }
    }

    // What My.Application is in Visual Basic.
    internal static class MyProject
    {
        static MyApplication m_AppObject;

        internal static MyApplication Application
        {
            [DebuggerHidden()]
            get
            {
                if (m_AppObject == null)
                    m_AppObject = new MyApplication();
                return m_AppObject;
            }
        }
    }
}
