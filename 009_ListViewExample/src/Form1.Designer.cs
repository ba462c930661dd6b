using global::Microsoft.VisualBasic;
using global::Microsoft.VisualBasic.CompilerServices;
using global::System;
using global::System.Drawing;
using global::System.Runtime.CompilerServices;
using global::System.Windows.Forms;

namespace ListViewExample
{
    [global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    public partial class Form1 : global::System.Windows.Forms.Form
    {

        // Form overrides dispose to clean up the component list.
        [global::System.Diagnostics.DebuggerNonUserCode()]
        protected override void Dispose(bool disposing)
        {
            try
            {
                if (disposing && components is object)
                {
                    components.Dispose();
                }
            }
            finally
            {
                base.Dispose(disposing);
            }
        }

        // Required by the Windows Form Designer
        private global::System.ComponentModel.IContainer components;

        // NOTE: The following procedure is required by the Windows Form Designer
        // It can be modified using the Windows Form Designer.  
        // Do not modify it using the code editor.
        [global::System.Diagnostics.DebuggerStepThrough()]
        private void InitializeComponent()
        {
            components = new global::System.ComponentModel.Container();
            var resources = new global::System.ComponentModel.ComponentResourceManager(typeof(Form1));
            label1 = new Label();
            TextBox4 = new TextBox();
            TextBox5 = new TextBox();
            TextBox6 = new TextBox();
            Button1 = new Button();
            TextBox3 = new TextBox();
            TextBox2 = new TextBox();
            TextBox1 = new TextBox();
            ListView1 = new ListView();
            columnHeader1 = new ColumnHeader();
            columnHeader2 = new ColumnHeader();
            columnHeader3 = new ColumnHeader();
            imageList1 = new ImageList(components);
            Button3 = new Button();
            Button5 = new Button();
            SuspendLayout();
            // 
            // label1
            // 
            label1.AutoSize = true;
            label1.Location = new Point(11, 78);
            label1.Name = "label1";
            label1.Size = new Size(98, 13);
            label1.TabIndex = 22;
            label1.Text = "Select a row to edit";
            // 
            // TextBox4
            // 
            TextBox4.Location = new Point(11, 41);
            TextBox4.Name = "TextBox4";
            TextBox4.Size = new Size(135, 20);
            TextBox4.TabIndex = 16;
            // 
            // TextBox5
            // 
            TextBox5.Location = new Point(152, 41);
            TextBox5.Name = "TextBox5";
            TextBox5.Size = new Size(135, 20);
            TextBox5.TabIndex = 17;
            // 
            // TextBox6
            // 
            TextBox6.Location = new Point(293, 41);
            TextBox6.Name = "TextBox6";
            TextBox6.Size = new Size(157, 20);
            TextBox6.TabIndex = 18;
            // 
            // Button1
            // 
            Button1.Location = new Point(456, 40);
            Button1.Name = "Button1";
            Button1.Size = new Size(75, 23);
            Button1.TabIndex = 19;
            Button1.Text = "Edit";
            Button1.UseVisualStyleBackColor = true;
            // 
            // TextBox3
            // 
            TextBox3.Location = new Point(293, 13);
            TextBox3.Name = "TextBox3";
            TextBox3.Size = new Size(157, 20);
            TextBox3.TabIndex = 14;
            TextBox3.Text = "New Item 3";
            // 
            // TextBox2
            // 
            TextBox2.Location = new Point(152, 13);
            TextBox2.Name = "TextBox2";
            TextBox2.Size = new Size(135, 20);
            TextBox2.TabIndex = 13;
            TextBox2.Text = "New Item 2";
            // 
            // TextBox1
            // 
            TextBox1.Location = new Point(11, 13);
            TextBox1.Name = "TextBox1";
            TextBox1.Size = new Size(135, 20);
            TextBox1.TabIndex = 12;
            TextBox1.Text = "New Item 1";
            // 
            // ListView1
            // 
            ListView1.Columns.AddRange(new ColumnHeader[] { columnHeader1, columnHeader2, columnHeader3 });
            ListView1.FullRowSelect = true;
            ListView1.GridLines = true;
            ListView1.HideSelection = false;
            ListView1.Items.AddRange(new ListViewItem[] { new ListViewItem(new[] { "My Item 1.1", "My Item 1.2", "My item 1.3" }, 0), new ListViewItem(new[] { "My Item 2.1", "My Item 2.2", "My Item 2.3" }, 1), new ListViewItem(new[] { "My Item 3.1", "My Item 3.2", "My Item 3.3" }, 2), new ListViewItem(new[] { "My Item 4.1", "My Item 4.2", "My Item 4.3" }, 4), new ListViewItem(new[] { "My Item 5.1", "My Item 5.2", "My Item 5.3" }, 9) });
            ListView1.Location = new Point(11, 97);
            ListView1.MultiSelect = false;
            ListView1.Name = "ListView1";
            ListView1.Size = new Size(520, 241);
            ListView1.SmallImageList = imageList1;
            ListView1.TabIndex = 21;
            ListView1.UseCompatibleStateImageBehavior = false;
            ListView1.View = View.Details;
            // 
            // columnHeader1
            // 
            columnHeader1.Text = "My column 1";
            columnHeader1.Width = 140;
            // 
            // columnHeader2
            // 
            columnHeader2.Text = "My column 2";
            columnHeader2.Width = 140;
            // 
            // columnHeader3
            // 
            columnHeader3.Text = "My column 3";
            columnHeader3.Width = 140;
            // 
            // imageList1
            // 
            imageList1.ImageStream = (ImageListStreamer)resources.GetObject("imageList1.ImageStream");
            imageList1.TransparentColor = Color.Transparent;
            imageList1.Images.SetKeyName(0, "calendar.png");
            imageList1.Images.SetKeyName(1, "camera_add.png");
            imageList1.Images.SetKeyName(2, "car_add.png");
            imageList1.Images.SetKeyName(3, "control_fastforward_blue.png");
            imageList1.Images.SetKeyName(4, "cup.png");
            imageList1.Images.SetKeyName(5, "drive_disk.png");
            imageList1.Images.SetKeyName(6, "drive_key.png");
            imageList1.Images.SetKeyName(7, "dvd_delete.png");
            imageList1.Images.SetKeyName(8, "dvd_edit.png");
            imageList1.Images.SetKeyName(9, "group_add.png");
            // 
            // Button3
            // 
            Button3.Location = new Point(456, 11);
            Button3.Name = "Button3";
            Button3.Size = new Size(75, 23);
            Button3.TabIndex = 15;
            Button3.Text = "Add";
            Button3.UseVisualStyleBackColor = true;
            // 
            // Button5
            // 
            Button5.Location = new Point(456, 68);
            Button5.Name = "Button5";
            Button5.Size = new Size(75, 23);
            Button5.TabIndex = 20;
            Button5.Text = "Delete";
            Button5.UseVisualStyleBackColor = true;
            // 
            // Form1
            // 
            AutoScaleDimensions = new SizeF(6f, 13f);
            AutoScaleMode = AutoScaleMode.Font;
            ClientSize = new Size(542, 349);
            Controls.Add(label1);
            Controls.Add(TextBox4);
            Controls.Add(TextBox5);
            Controls.Add(TextBox6);
            Controls.Add(Button1);
            Controls.Add(TextBox3);
            Controls.Add(TextBox2);
            Controls.Add(TextBox1);
            Controls.Add(ListView1);
            Controls.Add(Button3);
            Controls.Add(Button5);
            Name = "Form1";
            StartPosition = FormStartPosition.CenterScreen;
            Text = "VB ListView example";
            ResumeLayout(false);
            PerformLayout();
        }

        private Label _label1;

        internal Label label1
        {
            [MethodImpl(MethodImplOptions.Synchronized)]
            get
            {
                return _label1;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _label1 = value;
            }
        }

        private TextBox _TextBox4;

        internal TextBox TextBox4
        {
            [MethodImpl(MethodImplOptions.Synchronized)]
            get
            {
                return _TextBox4;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _TextBox4 = value;
            }
        }

        private TextBox _TextBox5;

        internal TextBox TextBox5
        {
            [MethodImpl(MethodImplOptions.Synchronized)]
            get
            {
                return _TextBox5;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _TextBox5 = value;
            }
        }

        private TextBox _TextBox6;

        internal TextBox TextBox6
        {
            [MethodImpl(MethodImplOptions.Synchronized)]
            get
            {
                return _TextBox6;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _TextBox6 = value;
            }
        }

        private Button _Button1;

        internal Button Button1
        {
            [MethodImpl(MethodImplOptions.Synchronized)]
            get
            {
                return _Button1;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                var eventHandler = new EventHandler(Button1_Click);
                if (_Button1 is object)
                {
                    _Button1.Click -= eventHandler;
                }

                _Button1 = value;
                if (_Button1 is object)
                {
                    _Button1.Click += eventHandler;
                }
            }
        }

        private TextBox _TextBox3;

        internal TextBox TextBox3
        {
            [MethodImpl(MethodImplOptions.Synchronized)]
            get
            {
                return _TextBox3;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _TextBox3 = value;
            }
        }

        private TextBox _TextBox2;

        internal TextBox TextBox2
        {
            [MethodImpl(MethodImplOptions.Synchronized)]
            get
            {
                return _TextBox2;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _TextBox2 = value;
            }
        }

        private TextBox _TextBox1;

        internal TextBox TextBox1
        {
            [MethodImpl(MethodImplOptions.Synchronized)]
            get
            {
                return _TextBox1;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _TextBox1 = value;
            }
        }

        private ListView _ListView1;

        internal ListView ListView1
        {
            [MethodImpl(MethodImplOptions.Synchronized)]
            get
            {
                return _ListView1;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                var eventHandler = new EventHandler(ListView1_SelectedIndexChanged);
                if (_ListView1 is object)
                {
                    _ListView1.SelectedIndexChanged -= eventHandler;
                }

                _ListView1 = value;
                if (_ListView1 is object)
                {
                    _ListView1.SelectedIndexChanged += eventHandler;
                }
            }
        }

        private ColumnHeader _columnHeader1;

        internal ColumnHeader columnHeader1
        {
            [MethodImpl(MethodImplOptions.Synchronized)]
            get
            {
                return _columnHeader1;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _columnHeader1 = value;
            }
        }

        private ColumnHeader _columnHeader2;

        internal ColumnHeader columnHeader2
        {
            [MethodImpl(MethodImplOptions.Synchronized)]
            get
            {
                return _columnHeader2;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _columnHeader2 = value;
            }
        }

        private ColumnHeader _columnHeader3;

        internal ColumnHeader columnHeader3
        {
            [MethodImpl(MethodImplOptions.Synchronized)]
            get
            {
                return _columnHeader3;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _columnHeader3 = value;
            }
        }

        private ImageList _imageList1;

        internal ImageList imageList1
        {
            [MethodImpl(MethodImplOptions.Synchronized)]
            get
            {
                return _imageList1;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _imageList1 = value;
            }
        }

        private Button _Button3;

        internal Button Button3
        {
            [MethodImpl(MethodImplOptions.Synchronized)]
            get
            {
                return _Button3;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                var eventHandler = new EventHandler(Button3_Click);
                if (_Button3 is object)
                {
                    _Button3.Click -= eventHandler;
                }

                _Button3 = value;
                if (_Button3 is object)
                {
                    _Button3.Click += eventHandler;
                }
            }
        }

        private Button _Button5;

        internal Button Button5
        {
            [MethodImpl(MethodImplOptions.Synchronized)]
            get
            {
                return _Button5;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                var eventHandler = new EventHandler(Button5_Click);
                if (_Button5 is object)
                {
                    _Button5.Click -= eventHandler;
                }

                _Button5 = value;
                if (_Button5 is object)
                {
                    _Button5.Click += eventHandler;
                }
            }
        }
    }
}
