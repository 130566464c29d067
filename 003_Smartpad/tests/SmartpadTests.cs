/*
 * Tests the start-up flow from main to Form1 by showing forms directly and pumping Windows
 * messages by hand, because no message loop is running. Both tests use the shared static Form1
 * from MyProject.Forms.
 */
using System;
using System.Diagnostics;
using System.Threading;
using System.Windows.Forms;
using Smartpad.My;
using Xunit;

// One worker thread: the program's forms belong to the thread that made them.
[assembly: CollectionBehavior(MaxParallelThreads = 1)]

namespace Smartpad.Tests {
    public class SmartpadTests {
        static void PumpUntil(Func<bool> done) {
            var watch = Stopwatch.StartNew();
            // Gives up after ten seconds, so a form that never appears makes the next asserts fail
            // instead of hanging the run.
            while (!done() && watch.ElapsedMilliseconds < 10000) {
                Application.DoEvents();
                Thread.Sleep(5);
            }
        }

        [Fact]
        public void Start_opens_Form1_about_a_second_later_and_hides_main() {
            var start = new main();
            start.Show();
            start.Button1.PerformClick();
            Assert.False(start.Button1.Visible);
            Assert.False(MyProject.Forms.Form1.Visible);
            var watch = Stopwatch.StartNew();
            PumpUntil(() => MyProject.Forms.Form1.Visible);
            // The 900 ms lower bound shows that Form1 was not opened by the click itself.
            Assert.InRange(watch.ElapsedMilliseconds, 900, 5000);
            Assert.False(start.Visible);
            Assert.False(start.Timer1.Enabled);
            MyProject.Forms.Form1.Dispose();
            start.Dispose();
        }

        [Fact]
        public void Closing_Form1_ends_the_program_with_main_hidden() {
            var start = new main();
            start.Show();
            MyProject.Forms.Form1.Show();
            start.Hide();
            MyProject.Forms.Form1.Close();
            // Application.Exit also closes the hidden main form.
            Assert.Empty(Application.OpenForms);
        }
    }
}
