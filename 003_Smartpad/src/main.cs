/*
 * Shows a borderless splash window, centered and kept off the taskbar, that waits for its Start
 * button. Clicking Start hides the button, starts a 10 ms timer and loads the `wind` resource as
 * HTML into Form1's WebBrowser1. Each tick counts up, and on the hundredth tick Form1 is shown,
 * this form hides and the timer stops. The control properties attach and detach the Tick and Click
 * handlers whenever a control is assigned.
 */
using Smartpad.My;
using System;
using System.ComponentModel;
using System.Diagnostics;
using System.Drawing;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Microsoft.VisualBasic;

namespace Smartpad
{
    [Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    public class main : System.Windows.Forms.Form
    {

        // Form overrides dispose to clean up the component list.
        [DebuggerNonUserCode()]
        protected override void Dispose(bool disposing)
        {
            try
            {
                // `components` owns Timer1, because the timer is created with this container, so
                // disposing the container also disposes the timer.
                if (disposing && components != null)
                {
                    components.Dispose();
                }
            }
            finally
            {
                base.Dispose(disposing);
            }
        }

        // NOTE: The following procedure is required by the Windows Form Designer
        // It can be modified using the Windows Form Designer.  
        // Do not modify it using the code editor.
        [DebuggerStepThrough()]
        private void InitializeComponent()
        {
            components = new System.ComponentModel.Container();
            Label1 = new System.Windows.Forms.Label();
            Label2 = new System.Windows.Forms.Label();
            Timer1 = new System.Windows.Forms.Timer(components);
            Button1 = new System.Windows.Forms.Button();
            SuspendLayout();
            // 
            // Label1
            // 
            Label1.AutoSize = true;
            Label1.BackColor = System.Drawing.Color.Transparent;
            Label1.Font = new System.Drawing.Font("Microsoft Sans Serif", 15.75f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Label1.Location = new System.Drawing.Point(55, 34);
            Label1.Name = "Label1";
            Label1.Size = new System.Drawing.Size(165, 25);
            Label1.TabIndex = 0;
            Label1.Text = "Wind Smart pad";
            // 
            // Label2
            // 
            Label2.AutoSize = true;
            Label2.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75f, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
            Label2.Location = new System.Drawing.Point(51, 146);
            Label2.Name = "Label2";
            Label2.Size = new System.Drawing.Size(169, 96);
            Label2.TabIndex = 1;
            Label2.Text = "Smart pad version (1.00.00)" + "\r\n" + "Release (TEST 1.0)" + "\r\n" + "Features : Disabled" + "\r\n" + "status: No updates" + "\r\n\r\n" +
                "©Contoso Labs";
            // 
            // Timer1
            // 
            Timer1.Interval = 10;
            // 
            // Button1
            // 
            Button1.BackColor = System.Drawing.Color.Teal;
            Button1.FlatAppearance.BorderSize = 0;
            Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat;
            Button1.Location = new System.Drawing.Point(54, 99);
            Button1.Name = "Button1";
            Button1.Size = new System.Drawing.Size(155, 30);
            Button1.TabIndex = 2;
            Button1.Text = "Start";
            Button1.UseVisualStyleBackColor = false;
            // 
            // main
            // 
            AutoScaleDimensions = new System.Drawing.SizeF(6f, 13f);
            AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            BackColor = System.Drawing.Color.DarkCyan;
            ClientSize = new System.Drawing.Size(271, 251);
            Controls.Add(Button1);
            Controls.Add(Label2);
            Controls.Add(Label1);
            ForeColor = System.Drawing.SystemColors.Control;
            FormBorderStyle = System.Windows.Forms.FormBorderStyle.None;
            Name = "main";
            ShowInTaskbar = false;
            StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
            Text = "main";
            ResumeLayout(false);
            PerformLayout();
        }

        internal virtual System.Windows.Forms.Label Label1
        {
            [DebuggerNonUserCode()]
            get
            {
                return _Label1;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set
            {
                _Label1 = value;
            }
        }
        internal virtual System.Windows.Forms.Label Label2
        {
            [DebuggerNonUserCode()]
            get
            {
                return _Label2;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set
            {
                _Label2 = value;
            }
        }
        internal virtual System.Windows.Forms.Timer Timer1
        {
            [DebuggerNonUserCode()]
            get
            {
                return _Timer1;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set
            {
                // The old timer's handler is removed before the new timer is assigned, so a
                // replaced timer no longer ticks into this form. A fresh delegate for the same
                // method on the same instance compares equal, so `-=` finds the one added earlier.
                var tickEventHandler = new EventHandler(Timer1_Tick);
                if (_Timer1 != null)
                {
                    _Timer1.Tick -= tickEventHandler;
                }

                _Timer1 = value;
                if (_Timer1 != null)
                {
                    _Timer1.Tick += tickEventHandler;
                }
            }
        }
        internal virtual System.Windows.Forms.Button Button1
        {
            [DebuggerNonUserCode()]
            get
            {
                return _Button1;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            [DebuggerNonUserCode()]
            set
            {
                // This works like the Timer1 setter: the Click handler follows whichever button is
                // assigned.
                var clickEventHandler = new EventHandler(Button1_Click);
                if (_Button1 != null)
                {
                    _Button1.Click -= clickEventHandler;
                }

                _Button1 = value;
                if (_Button1 != null)
                {
                    _Button1.Click += clickEventHandler;
                }
            }
        }

        [DebuggerNonUserCode()]
        public main()
        {
            Load += main_Load;
            // InitializeComponent assigns Timer1 and Button1 through their properties, and that
            // assignment is what wires Tick and Click.
            InitializeComponent();
        }

        [AccessedThroughProperty("Label1")]
        private Label _Label1;

        [AccessedThroughProperty("Label2")]
        private Label _Label2;

        [AccessedThroughProperty("Timer1")]
        private Timer _Timer1;
        private System.ComponentModel.IContainer components;

        [AccessedThroughProperty("Button1")]
        private Button _Button1;
        /// <summary>
        /// Counts timer ticks since Start. It is never reset.
        /// </summary>
        private int i;
        private void Timer1_Tick(object sender, EventArgs e)
        {
            i++;
            // At a 10 ms interval, the hundredth tick comes after at least about one second (100 ×
            // 10 ms). The timer can fire slower than its interval, never faster.
            if (i == 100)
            {
                MyProject.Forms.Form1.Show();
                Hide();
                Timer1.Stop();
            }
        }

        private void main_Load(object sender, EventArgs e)
        {
        }

        private void Button1_Click(object sender, EventArgs e)
        {
            // Hiding the button keeps it from being clicked again during the countdown.
            Button1.Visible = false;
            Timer1.Start();
            // Form1 is only shown later by Timer1_Tick, so the HTML loads while Form1 is still
            // hidden.
            MyProject.Forms.Form1.WebBrowser1.DocumentText = My.Resources.Resources.wind;
        }
    }
}
