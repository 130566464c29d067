using System.Windows.Forms;

namespace Smartpad {
    // The window that main opens: WebBrowser1 fills it with the page.
    public class Form1 : Form {
        internal WebBrowser WebBrowser1;

        public Form1() {
            WebBrowser1 = new WebBrowser();
            WebBrowser1.Dock = DockStyle.Fill;
            WebBrowser1.Name = "WebBrowser1";
            ClientSize = new System.Drawing.Size(640, 480);
            Controls.Add(WebBrowser1);
            Name = "Form1";
            StartPosition = FormStartPosition.CenterScreen;
            Text = "Wind Smart pad";
        }

        // main is hidden by now, so closing this window ends the program.
        protected override void OnFormClosed(FormClosedEventArgs e) {
            base.OnFormClosed(e);
            Application.Exit();
        }
    }
}
