namespace ComboBoxExample
{
    [global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    public partial class Form1 : global::System.Windows.Forms.Form
    {
        //Form overrides dispose to clean up the component list.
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
        //Required by the Windows Form Designer

        private global::System.ComponentModel.IContainer components;

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Button5")]
        private global::System.Windows.Forms.Button _Button5;

        private global::System.Windows.Forms.Button Button5
        {
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            get
            {
                return _Button5;
            }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                global::System.EventHandler value_Click = Button5_Click;
                if (_Button5 is object)
                {
                    _Button5.Click -= value_Click;
                }

                _Button5 = value;
                if (_Button5 is object)
                {
                    _Button5.Click += value_Click;
                }
            }
        }

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Label8")]
        private global::System.Windows.Forms.Label _Label8;

        private global::System.Windows.Forms.Label Label8
        {
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            get
            {
                return _Label8;
            }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label8 = value;
            }
        }

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Label7")]
        private global::System.Windows.Forms.Label _Label7;

        private global::System.Windows.Forms.Label Label7
        {
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            get
            {
                return _Label7;
            }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label7 = value;
            }
        }

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Button3")]
        private global::System.Windows.Forms.Button _Button3;

        private global::System.Windows.Forms.Button Button3
        {
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            get
            {
                return _Button3;
            }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                global::System.EventHandler value_Click = Button3_Click;
                if (_Button3 is object)
                {
                    _Button3.Click -= value_Click;
                }

                _Button3 = value;
                if (_Button3 is object)
                {
                    _Button3.Click += value_Click;
                }
            }
        }

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Button2")]
        private global::System.Windows.Forms.Button _Button2;

        private global::System.Windows.Forms.Button Button2
        {
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            get
            {
                return _Button2;
            }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                global::System.EventHandler value_Click = Button2_Click;
                if (_Button2 is object)
                {
                    _Button2.Click -= value_Click;
                }

                _Button2 = value;
                if (_Button2 is object)
                {
                    _Button2.Click += value_Click;
                }
            }
        }

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Label6")]
        private global::System.Windows.Forms.Label _Label6;

        private global::System.Windows.Forms.Label Label6
        {
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            get
            {
                return _Label6;
            }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label6 = value;
            }
        }

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Button1")]
        private global::System.Windows.Forms.Button _Button1;

        private global::System.Windows.Forms.Button Button1
        {
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            get
            {
                return _Button1;
            }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                global::System.EventHandler value_Click = Button1_Click;
                if (_Button1 is object)
                {
                    _Button1.Click -= value_Click;
                }

                _Button1 = value;
                if (_Button1 is object)
                {
                    _Button1.Click += value_Click;
                }
            }
        }

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Label5")]
        private global::System.Windows.Forms.Label _Label5;

        private global::System.Windows.Forms.Label Label5
        {
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            get
            {
                return _Label5;
            }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label5 = value;
            }
        }

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("TextBox1")]
        private global::System.Windows.Forms.TextBox _TextBox1;

        private global::System.Windows.Forms.TextBox TextBox1
        {
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            get
            {
                return _TextBox1;
            }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _TextBox1 = value;
            }
        }

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Label2")]
        private global::System.Windows.Forms.Label _Label2;

        private global::System.Windows.Forms.Label Label2
        {
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            get
            {
                return _Label2;
            }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label2 = value;
            }
        }

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("label3")]
        private global::System.Windows.Forms.Label _label3;

        private global::System.Windows.Forms.Label label3
        {
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            get
            {
                return _label3;
            }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _label3 = value;
            }
        }

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Label4")]
        private global::System.Windows.Forms.Label _Label4;

        private global::System.Windows.Forms.Label Label4
        {
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            get
            {
                return _Label4;
            }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label4 = value;
            }
        }

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("Label1")]
        private global::System.Windows.Forms.Label _Label1;

        private global::System.Windows.Forms.Label Label1
        {
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            get
            {
                return _Label1;
            }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _Label1 = value;
            }
        }

        [global::System.Runtime.CompilerServices.AccessedThroughProperty("ComboBox1")]
        private global::System.Windows.Forms.ComboBox _ComboBox1;

        private global::System.Windows.Forms.ComboBox ComboBox1
        {
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            get
            {
                return _ComboBox1;
            }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                global::System.EventHandler value_SelectedIndexChanged = ComboBox1_SelectedIndexChanged;
                if (_ComboBox1 is object)
                {
                    _ComboBox1.SelectedIndexChanged -= value_SelectedIndexChanged;
                }

                _ComboBox1 = value;
                if (_ComboBox1 is object)
                {
                    _ComboBox1.SelectedIndexChanged += value_SelectedIndexChanged;
                }
            }
        }

        // NOTE: The following procedure is required by the Windows Form Designer
        // It can be modified using the Windows Form Designer.  
        // Do not modify it using the code editor.
        [global::System.Diagnostics.DebuggerStepThrough()]
        private void InitializeComponent()
        {
            Button5 = new global::System.Windows.Forms.Button();
            Label8 = new global::System.Windows.Forms.Label();
            Label7 = new global::System.Windows.Forms.Label();
            Button3 = new global::System.Windows.Forms.Button();
            Button2 = new global::System.Windows.Forms.Button();
            Label6 = new global::System.Windows.Forms.Label();
            Button1 = new global::System.Windows.Forms.Button();
            Label5 = new global::System.Windows.Forms.Label();
            TextBox1 = new global::System.Windows.Forms.TextBox();
            Label2 = new global::System.Windows.Forms.Label();
            label3 = new global::System.Windows.Forms.Label();
            Label4 = new global::System.Windows.Forms.Label();
            Label1 = new global::System.Windows.Forms.Label();
            ComboBox1 = new global::System.Windows.Forms.ComboBox();
            SuspendLayout();
            // 
            // Button5
            // 
            Button5.Location = new global::System.Drawing.Point(380, 134);
            Button5.Name = "Button5";
            Button5.Size = new global::System.Drawing.Size(75, 23);
            Button5.TabIndex = 19;
            Button5.Text = "Go";
            Button5.UseVisualStyleBackColor = true;
            // 
            // Label8
            // 
            Label8.AutoSize = true;
            Label8.Location = new global::System.Drawing.Point(313, 139);
            Label8.Name = "Label8";
            Label8.Size = new global::System.Drawing.Size(52, 13);
            Label8.TabIndex = 25;
            Label8.Text = "Deselect:";
            // 
            // Label7
            // 
            Label7.AutoSize = true;
            Label7.Location = new global::System.Drawing.Point(14, 25);
            Label7.Name = "Label7";
            Label7.Size = new global::System.Drawing.Size(114, 13);
            Label7.TabIndex = 20;
            Label7.Text = "Please choose an item";
            // 
            // Button3
            // 
            Button3.Location = new global::System.Drawing.Point(461, 105);
            Button3.Name = "Button3";
            Button3.Size = new global::System.Drawing.Size(75, 23);
            Button3.TabIndex = 18;
            Button3.Text = "DDList";
            Button3.UseVisualStyleBackColor = true;
            // 
            // Button2
            // 
            Button2.Location = new global::System.Drawing.Point(380, 105);
            Button2.Name = "Button2";
            Button2.Size = new global::System.Drawing.Size(75, 23);
            Button2.TabIndex = 17;
            Button2.Text = "DropDown";
            Button2.UseVisualStyleBackColor = true;
            // 
            // Label6
            // 
            Label6.AutoSize = true;
            Label6.Location = new global::System.Drawing.Point(275, 110);
            Label6.Name = "Label6";
            Label6.Size = new global::System.Drawing.Size(90, 13);
            Label6.TabIndex = 24;
            Label6.Text = "ComboBox styles:";
            // 
            // Button1
            // 
            Button1.Location = new global::System.Drawing.Point(461, 76);
            Button1.Name = "Button1";
            Button1.Size = new global::System.Drawing.Size(75, 23);
            Button1.TabIndex = 16;
            Button1.Text = "Add";
            Button1.UseVisualStyleBackColor = true;
            // 
            // Label5
            // 
            Label5.AutoSize = true;
            Label5.Location = new global::System.Drawing.Point(250, 81);
            Label5.Name = "Label5";
            Label5.Size = new global::System.Drawing.Size(124, 13);
            Label5.TabIndex = 23;
            Label5.Text = "Add item to a combobox:";
            // 
            // TextBox1
            // 
            TextBox1.Location = new global::System.Drawing.Point(380, 78);
            TextBox1.Name = "TextBox1";
            TextBox1.Size = new global::System.Drawing.Size(75, 20);
            TextBox1.TabIndex = 15;
            TextBox1.Text = "New Item";
            // 
            // Label2
            // 
            Label2.AutoSize = true;
            Label2.Font = new global::System.Drawing.Font("Microsoft Sans Serif", 8.25f, global::System.Drawing.FontStyle.Bold, global::System.Drawing.GraphicsUnit.Point, (byte)0);
            Label2.Location = new global::System.Drawing.Point(380, 51);
            Label2.Name = "Label2";
            Label2.Size = new global::System.Drawing.Size(18, 13);
            Label2.TabIndex = 27;
            Label2.Text = "-1";
            // 
            // label3
            // 
            label3.AutoSize = true;
            label3.Font = new global::System.Drawing.Font("Microsoft Sans Serif", 8.25f, global::System.Drawing.FontStyle.Bold, global::System.Drawing.GraphicsUnit.Point, (byte)0);
            label3.Location = new global::System.Drawing.Point(380, 25);
            label3.Name = "label3";
            label3.Size = new global::System.Drawing.Size(0, 13);
            label3.TabIndex = 26;
            // 
            // Label4
            // 
            Label4.AutoSize = true;
            Label4.Location = new global::System.Drawing.Point(252, 51);
            Label4.Name = "Label4";
            Label4.Size = new global::System.Drawing.Size(122, 13);
            Label4.TabIndex = 22;
            Label4.Text = "Currently selected index:";
            // 
            // Label1
            // 
            Label1.AutoSize = true;
            Label1.Location = new global::System.Drawing.Point(260, 25);
            Label1.Name = "Label1";
            Label1.Size = new global::System.Drawing.Size(114, 13);
            Label1.TabIndex = 21;
            Label1.Text = "Currently selected text:";
            // 
            // ComboBox1
            // 
            ComboBox1.DropDownStyle = global::System.Windows.Forms.ComboBoxStyle.DropDownList;
            ComboBox1.FormattingEnabled = true;
            ComboBox1.Items.AddRange(new object[] { "Item 1", "Item 2", "Item 3", "Item 4" });
            ComboBox1.Location = new global::System.Drawing.Point(14, 48);
            ComboBox1.Name = "ComboBox1";
            ComboBox1.Size = new global::System.Drawing.Size(208, 21);
            ComboBox1.TabIndex = 14;
            // 
            // Form1
            // 
            AutoScaleDimensions = new global::System.Drawing.SizeF(6f, 13f);
            AutoScaleMode = global::System.Windows.Forms.AutoScaleMode.Font;
            ClientSize = new global::System.Drawing.Size(550, 183);
            Controls.Add(Button5);
            Controls.Add(Label8);
            Controls.Add(Label7);
            Controls.Add(Button3);
            Controls.Add(Button2);
            Controls.Add(Label6);
            Controls.Add(Button1);
            Controls.Add(Label5);
            Controls.Add(TextBox1);
            Controls.Add(Label2);
            Controls.Add(label3);
            Controls.Add(Label4);
            Controls.Add(Label1);
            Controls.Add(ComboBox1);
            Name = "Form1";
            StartPosition = global::System.Windows.Forms.FormStartPosition.CenterScreen;
            Text = "VB ComboBox example";
            ResumeLayout(false);
            PerformLayout();
        }
    }
}
