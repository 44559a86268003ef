using System;
using Microsoft.VisualBasic.ApplicationServices;

namespace Stahlprofile.My
{
    /// <summary>
    /// The program's start: the application object that My.Settings saves through, and the one
    /// default instance of the main window that modStahlprofile writes to.
    /// </summary>
    internal static class MyProject
    {
        public static readonly MyApplication Application = new MyApplication();

        internal static class Forms
        {
            private static global::Stahlprofile.frmStahlprofile m_frmStahlprofile;

            public static global::Stahlprofile.frmStahlprofile frmStahlprofile
            {
                get
                {
                    if (m_frmStahlprofile == null || m_frmStahlprofile.IsDisposed)
                    {
                        m_frmStahlprofile = new global::Stahlprofile.frmStahlprofile();
                    }
                    return m_frmStahlprofile;
                }
            }
        }

        [STAThread]
        internal static void Main(string[] args)
        {
            Application.Run(args);
        }
    }

    internal sealed class MyApplication : WindowsFormsApplicationBase
    {
        protected override void OnCreateMainForm()
        {
            MainForm = MyProject.Forms.frmStahlprofile;
        }
    }
}
