namespace DateTimeExample
{
    using Microsoft.VisualBasic.CompilerServices;
    using System;
    using System.ComponentModel;
    using System.Diagnostics;
    using System.Drawing;
    using System.Runtime.CompilerServices;
    using System.Windows.Forms;

    [DesignerGenerated]
    public partial class Form1 : Form
    {
        private IContainer components;
        private DateTimePicker _DateTimePicker3;
        private Label _Label7;
        private Button _Button7;
        private DateTimePicker _DateTimePicker2;
        private Label _Label6;
        private Button _Button6;
        private TextBox _TextBox1;
        private Label _Label5;
        private Button _Button5;
        private Label _Label4;
        private Button _Button4;
        private Label _Label3;
        private Button _Button3;
        private Label _Label2;
        private Button _Button2;
        private Label _Label1;
        private Button _Button1;
        private DateTimePicker _DateTimePicker1;

        public Form1()
        {
            this.InitializeComponent();
        }

        [DebuggerNonUserCode]
        protected override void Dispose(bool disposing)
        {
            try
            {
                if (disposing && (this.components != null))
                {
                    this.components.Dispose();
                }
            }
            finally
            {
                base.Dispose(disposing);
            }
        }

        [DebuggerStepThrough]
        private void InitializeComponent()
        {
            this.DateTimePicker3 = new DateTimePicker();
            this.Label7 = new Label();
            this.Button7 = new Button();
            this.DateTimePicker2 = new DateTimePicker();
            this.Label6 = new Label();
            this.Button6 = new Button();
            this.TextBox1 = new TextBox();
            this.Label5 = new Label();
            this.Button5 = new Button();
            this.Label4 = new Label();
            this.Button4 = new Button();
            this.Label3 = new Label();
            this.Button3 = new Button();
            this.Label2 = new Label();
            this.Button2 = new Button();
            this.Label1 = new Label();
            this.Button1 = new Button();
            this.DateTimePicker1 = new DateTimePicker();
            this.SuspendLayout();

            // DateTimePicker3
            this.DateTimePicker3.Location = new Point(409, 207);
            this.DateTimePicker3.Name = "DateTimePicker3";
            this.DateTimePicker3.Size = new Size(200, 20);
            this.DateTimePicker3.TabIndex = 35;

            // Label7
            this.Label7.AutoSize = true;
            this.Label7.Location = new Point(305, 209);
            this.Label7.Name = "Label7";
            this.Label7.Size = new Size(98, 13);
            this.Label7.TabIndex = 34;
            this.Label7.Text = "Compare two dates";

            // Button7
            this.Button7.Location = new Point(15, 204);
            this.Button7.Name = "Button7";
            this.Button7.Size = new Size(75, 23);
            this.Button7.TabIndex = 33;
            this.Button7.Text = "Go";
            this.Button7.UseVisualStyleBackColor = true;

            // DateTimePicker2
            this.DateTimePicker2.Location = new Point(99, 207);
            this.DateTimePicker2.Name = "DateTimePicker2";
            this.DateTimePicker2.Size = new Size(200, 20);
            this.DateTimePicker2.TabIndex = 32;
            this.DateTimePicker2.Value = new DateTime(2013, 9, 26, 0, 0, 0, 0);

            // Label6
            this.Label6.AutoSize = true;
            this.Label6.Location = new Point(96, 180);
            this.Label6.Name = "Label6";
            this.Label6.Size = new Size(189, 13);
            this.Label6.TabIndex = 31;
            this.Label6.Text = "Days in, Day of Week, Day of year etc";

            // Button6
            this.Button6.Location = new Point(15, 175);
            this.Button6.Name = "Button6";
            this.Button6.Size = new Size(75, 23);
            this.Button6.TabIndex = 30;
            this.Button6.Text = "Go";
            this.Button6.UseVisualStyleBackColor = true;

            // TextBox1
            this.TextBox1.Location = new Point(99, 146);
            this.TextBox1.Name = "TextBox1";
            this.TextBox1.Size = new Size(100, 20);
            this.TextBox1.TabIndex = 29;
            this.TextBox1.Text = "23 Aug 2013";

            // Label5
            this.Label5.AutoSize = true;
            this.Label5.Location = new Point(205, 151);
            this.Label5.Name = "Label5";
            this.Label5.Size = new Size(153, 13);
            this.Label5.TabIndex = 28;
            this.Label5.Text = "Encode DateTime from a string";

            // Button5
            this.Button5.Location = new Point(15, 146);
            this.Button5.Name = "Button5";
            this.Button5.Size = new Size(75, 23);
            this.Button5.TabIndex = 27;
            this.Button5.Text = "Go";
            this.Button5.UseVisualStyleBackColor = true;

            // Label4
            this.Label4.AutoSize = true;
            this.Label4.Location = new Point(96, 122);
            this.Label4.Name = "Label4";
            this.Label4.Size = new Size(37, 13);
            this.Label4.TabIndex = 26;
            this.Label4.Text = "Today";

            // Button4
            this.Button4.Location = new Point(15, 117);
            this.Button4.Name = "Button4";
            this.Button4.Size = new Size(75, 23);
            this.Button4.TabIndex = 25;
            this.Button4.Text = "Go";
            this.Button4.UseVisualStyleBackColor = true;

            // Label3
            this.Label3.AutoSize = true;
            this.Label3.Location = new Point(96, 93);
            this.Label3.Name = "Label3";
            this.Label3.Size = new Size(29, 13);
            this.Label3.TabIndex = 24;
            this.Label3.Text = "Now";

            // Button3
            this.Button3.Location = new Point(15, 88);
            this.Button3.Name = "Button3";
            this.Button3.Size = new Size(75, 23);
            this.Button3.TabIndex = 23;
            this.Button3.Text = "Go";
            this.Button3.UseVisualStyleBackColor = true;

            // Label2
            this.Label2.AutoSize = true;
            this.Label2.Location = new Point(96, 64);
            this.Label2.Name = "Label2";
            this.Label2.Size = new Size(103, 13);
            this.Label2.TabIndex = 22;
            this.Label2.Text = "Custom date formats";

            // Button2
            this.Button2.Location = new Point(15, 59);
            this.Button2.Name = "Button2";
            this.Button2.Size = new Size(75, 23);
            this.Button2.TabIndex = 21;
            this.Button2.Text = "Go";
            this.Button2.UseVisualStyleBackColor = true;

            // Label1
            this.Label1.AutoSize = true;
            this.Label1.Location = new Point(305, 35);
            this.Label1.Name = "Label1";
            this.Label1.Size = new Size(149, 13);
            this.Label1.TabIndex = 20;
            this.Label1.Text = "Display DateTimePicker value";

            // Button1
            this.Button1.Location = new Point(15, 30);
            this.Button1.Name = "Button1";
            this.Button1.Size = new Size(75, 23);
            this.Button1.TabIndex = 19;
            this.Button1.Text = "Go";
            this.Button1.UseVisualStyleBackColor = true;

            // DateTimePicker1
            this.DateTimePicker1.Location = new Point(99, 33);
            this.DateTimePicker1.Name = "DateTimePicker1";
            this.DateTimePicker1.Size = new Size(200, 20);
            this.DateTimePicker1.TabIndex = 18;

            // Form1
            this.AutoScaleDimensions = new SizeF(6f, 13f);
            this.AutoScaleMode = AutoScaleMode.Font;
            this.ClientSize = new Size(625, 256);
            this.Controls.Add(this.DateTimePicker3);
            this.Controls.Add(this.Label7);
            this.Controls.Add(this.Button7);
            this.Controls.Add(this.DateTimePicker2);
            this.Controls.Add(this.Label6);
            this.Controls.Add(this.Button6);
            this.Controls.Add(this.TextBox1);
            this.Controls.Add(this.Label5);
            this.Controls.Add(this.Button5);
            this.Controls.Add(this.Label4);
            this.Controls.Add(this.Button4);
            this.Controls.Add(this.Label3);
            this.Controls.Add(this.Button3);
            this.Controls.Add(this.Label2);
            this.Controls.Add(this.Button2);
            this.Controls.Add(this.Label1);
            this.Controls.Add(this.Button1);
            this.Controls.Add(this.DateTimePicker1);
            this.Name = "Form1";
            this.StartPosition = FormStartPosition.CenterScreen;
            this.Text = "VB DateTime example";
            this.ResumeLayout(false);
            this.PerformLayout();
        }

        private DateTimePicker DateTimePicker3
        {
            get
            {
                return this._DateTimePicker3;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._DateTimePicker3 = value;
            }
        }

        private Label Label7
        {
            get
            {
                return this._Label7;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label7 = value;
            }
        }

        private Button Button7
        {
            get
            {
                return this._Button7;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler handler = new EventHandler(this.Button7_Click);
                if (this._Button7 != null)
                {
                    this._Button7.Click -= handler;
                }
                this._Button7 = value;
                if (this._Button7 != null)
                {
                    this._Button7.Click += handler;
                }
            }
        }

        private DateTimePicker DateTimePicker2
        {
            get
            {
                return this._DateTimePicker2;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._DateTimePicker2 = value;
            }
        }

        private Label Label6
        {
            get
            {
                return this._Label6;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label6 = value;
            }
        }

        private Button Button6
        {
            get
            {
                return this._Button6;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler handler = new EventHandler(this.Button6_Click);
                if (this._Button6 != null)
                {
                    this._Button6.Click -= handler;
                }
                this._Button6 = value;
                if (this._Button6 != null)
                {
                    this._Button6.Click += handler;
                }
            }
        }

        private TextBox TextBox1
        {
            get
            {
                return this._TextBox1;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._TextBox1 = value;
            }
        }

        private Label Label5
        {
            get
            {
                return this._Label5;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label5 = value;
            }
        }

        private Button Button5
        {
            get
            {
                return this._Button5;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler handler = new EventHandler(this.Button5_Click);
                if (this._Button5 != null)
                {
                    this._Button5.Click -= handler;
                }
                this._Button5 = value;
                if (this._Button5 != null)
                {
                    this._Button5.Click += handler;
                }
            }
        }

        private Label Label4
        {
            get
            {
                return this._Label4;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label4 = value;
            }
        }

        private Button Button4
        {
            get
            {
                return this._Button4;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler handler = new EventHandler(this.Button4_Click);
                if (this._Button4 != null)
                {
                    this._Button4.Click -= handler;
                }
                this._Button4 = value;
                if (this._Button4 != null)
                {
                    this._Button4.Click += handler;
                }
            }
        }

        private Label Label3
        {
            get
            {
                return this._Label3;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label3 = value;
            }
        }

        private Button Button3
        {
            get
            {
                return this._Button3;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler handler = new EventHandler(this.Button3_Click);
                if (this._Button3 != null)
                {
                    this._Button3.Click -= handler;
                }
                this._Button3 = value;
                if (this._Button3 != null)
                {
                    this._Button3.Click += handler;
                }
            }
        }

        private Label Label2
        {
            get
            {
                return this._Label2;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label2 = value;
            }
        }

        private Button Button2
        {
            get
            {
                return this._Button2;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler handler = new EventHandler(this.Button2_Click);
                if (this._Button2 != null)
                {
                    this._Button2.Click -= handler;
                }
                this._Button2 = value;
                if (this._Button2 != null)
                {
                    this._Button2.Click += handler;
                }
            }
        }

        private Label Label1
        {
            get
            {
                return this._Label1;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label1 = value;
            }
        }

        private Button Button1
        {
            get
            {
                return this._Button1;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler handler = new EventHandler(this.Button1_Click);
                if (this._Button1 != null)
                {
                    this._Button1.Click -= handler;
                }
                this._Button1 = value;
                if (this._Button1 != null)
                {
                    this._Button1.Click += handler;
                }
            }
        }

        private DateTimePicker DateTimePicker1
        {
            get
            {
                return this._DateTimePicker1;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._DateTimePicker1 = value;
            }
        }
    }
}
