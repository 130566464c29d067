/*
 * Starts the program through the Visual Basic application framework: Main runs the shared
 * MyApplication, which makes a new main form its main window, and Forms.Form1 hands out a single
 * reusable Form1. Settings are saved on exit.
 */
using System;
using Microsoft.VisualBasic.ApplicationServices;

namespace Smartpad.My {
    internal static class MyProject {
        internal static readonly MyApplication Application = new MyApplication();

        internal static class Forms {
            private static Smartpad.Form1 form1;

            // The default instance; a closed Form1 is replaced by a new one.
            internal static Smartpad.Form1 Form1 {
                get {
                    if (form1 == null || form1.IsDisposed) {
                        form1 = new Smartpad.Form1();
                    }
                    return form1;
                }
            }
        }
    }

    internal class MyApplication : WindowsFormsApplicationBase {
        [System.Diagnostics.DebuggerStepThrough()]
        public MyApplication() {
            IsSingleInstance = false;
            EnableVisualStyles = true;
            SaveMySettingsOnExit = true;
            // The program would end when main closes, so main is only hidden while Form1 is open,
            // and Form1's own close handler ends the program instead.
            ShutdownStyle = ShutdownMode.AfterMainFormCloses;
        }

        [System.Diagnostics.DebuggerStepThrough()]
        protected override void OnCreateMainForm() {
            MainForm = new main();
        }

        /// <summary>
        /// WebBrowser is a COM control and needs a single-threaded apartment, so the thread that
        /// runs the forms is marked STA.
        /// </summary>
        [STAThread()]
        internal static void Main(string[] args) {
            MyProject.Application.Run(args);
        }
    }

    internal static class MySettingsProperty {
        internal static MySettings Settings {
            get {
                return MySettings.Default;
            }
        }
    }
}
