namespace exp6_10
{
    [global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    public class Form1 : global::System.Windows.Forms.Form
    {
        [global::System.Diagnostics.DebuggerNonUserCode()]
        public Form1()
        {
            InitializeComponent();
        }

        // Form overrides dispose to clean up the component list.
        [global::System.Diagnostics.DebuggerNonUserCode()]
        protected override void Dispose(bool disposing)
        {
            if (disposing && components != null)
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        private global::System.ComponentModel.IContainer components;
        [global::System.Diagnostics.DebuggerStepThrough()]
        private void InitializeComponent()
        {
            GroupBox1 = new global::System.Windows.Forms.GroupBox();
            RadioButton1 = new global::System.Windows.Forms.RadioButton();
            RadioButton2 = new global::System.Windows.Forms.RadioButton();
            RadioButton3 = new global::System.Windows.Forms.RadioButton();
            GroupBox2 = new global::System.Windows.Forms.GroupBox();
            CheckBox1 = new global::System.Windows.Forms.CheckBox();
            CheckBox2 = new global::System.Windows.Forms.CheckBox();
            CheckBox3 = new global::System.Windows.Forms.CheckBox();
            GroupBox3 = new global::System.Windows.Forms.GroupBox();
            RadioButton4 = new global::System.Windows.Forms.RadioButton();
            RadioButton5 = new global::System.Windows.Forms.RadioButton();
            RadioButton6 = new global::System.Windows.Forms.RadioButton();
            Button1 = new global::System.Windows.Forms.Button();
            GroupBox1.SuspendLayout();
            GroupBox2.SuspendLayout();
            GroupBox3.SuspendLayout();
            this.SuspendLayout();
            // 
            // GroupBox1
            // 
            GroupBox1.Controls.Add(RadioButton3);
            GroupBox1.Controls.Add(RadioButton2);
            GroupBox1.Controls.Add(RadioButton1);
            GroupBox1.Location = new System.Drawing.Point(27, 40);
            GroupBox1.Name = "GroupBox1";
            GroupBox1.Size = new System.Drawing.Size(200, 100);
            GroupBox1.TabIndex = 0;
            GroupBox1.TabStop = false;
            GroupBox1.Text = "液晶螢幕";
            // 
            // RadioButton1
            // 
            RadioButton1.AutoSize = true;
            RadioButton1.Location = new System.Drawing.Point(19, 21);
            RadioButton1.Name = "RadioButton1";
            RadioButton1.Size = new System.Drawing.Size(143, 16);
            RadioButton1.TabIndex = 0;
            RadioButton1.Text = "18\"TFT LCD：25,000元";
            RadioButton1.UseVisualStyleBackColor = true;
            // 
            // RadioButton2
            // 
            RadioButton2.AutoSize = true;
            RadioButton2.Location = new System.Drawing.Point(19, 45);
            RadioButton2.Name = "RadioButton2";
            RadioButton2.Size = new System.Drawing.Size(143, 16);
            RadioButton2.TabIndex = 1;
            RadioButton2.TabStop = true;
            RadioButton2.Text = "17\"TFT LCD：15,000元";
            RadioButton2.UseVisualStyleBackColor = true;
            // 
            // RadioButton3
            // 
            RadioButton3.AutoSize = true;
            RadioButton3.Location = new System.Drawing.Point(19, 69);
            RadioButton3.Name = "RadioButton3";
            RadioButton3.Size = new System.Drawing.Size(137, 16);
            RadioButton3.TabIndex = 2;
            RadioButton3.TabStop = true;
            RadioButton3.Text = "15\"TFT LCD：7,000元";
            RadioButton3.UseVisualStyleBackColor = true;
            // 
            // GroupBox2
            // 
            GroupBox2.Controls.Add(CheckBox3);
            GroupBox2.Controls.Add(CheckBox2);
            GroupBox2.Controls.Add(CheckBox1);
            GroupBox2.Location = new System.Drawing.Point(276, 40);
            GroupBox2.Name = "GroupBox2";
            GroupBox2.Size = new System.Drawing.Size(200, 100);
            GroupBox2.TabIndex = 1;
            GroupBox2.TabStop = false;
            GroupBox2.Text = "其他資訊產品";
            // 
            // CheckBox1
            // 
            CheckBox1.AutoSize = true;
            CheckBox1.Location = new System.Drawing.Point(16, 22);
            CheckBox1.Name = "CheckBox1";
            CheckBox1.Size = new System.Drawing.Size(171, 16);
            CheckBox1.TabIndex = 0;
            CheckBox1.Text = "記憶体512MBDDR：9,000元";
            CheckBox1.UseVisualStyleBackColor = true;
            // 
            // CheckBox2
            // 
            CheckBox2.AutoSize = true;
            CheckBox2.Location = new System.Drawing.Point(16, 46);
            CheckBox2.Name = "CheckBox2";
            CheckBox2.Size = new System.Drawing.Size(173, 16);
            CheckBox2.TabIndex = 1;
            CheckBox2.Text = "CD-RW燒錄器W48：5,000元";
            CheckBox2.UseVisualStyleBackColor = true;
            // 
            // CheckBox3
            // 
            CheckBox3.AutoSize = true;
            CheckBox3.Location = new System.Drawing.Point(16, 70);
            CheckBox3.Name = "CheckBox3";
            CheckBox3.Size = new System.Drawing.Size(165, 16);
            CheckBox3.TabIndex = 2;
            CheckBox3.Text = "Seagate硬碟 80GB：4,000元";
            CheckBox3.UseVisualStyleBackColor = true;
            // 
            // GroupBox3
            // 
            GroupBox3.Controls.Add(RadioButton4);
            GroupBox3.Controls.Add(RadioButton5);
            GroupBox3.Controls.Add(RadioButton6);
            GroupBox3.Location = new System.Drawing.Point(27, 187);
            GroupBox3.Name = "GroupBox3";
            GroupBox3.Size = new System.Drawing.Size(200, 100);
            GroupBox3.TabIndex = 3;
            GroupBox3.TabStop = false;
            GroupBox3.Text = "印表機";
            // 
            // RadioButton4
            // 
            RadioButton4.AutoSize = true;
            RadioButton4.Location = new System.Drawing.Point(9, 67);
            RadioButton4.Name = "RadioButton4";
            RadioButton4.Size = new System.Drawing.Size(178, 16);
            RadioButton4.TabIndex = 2;
            RadioButton4.TabStop = true;
            RadioButton4.Text = "HP DJ5550噴墨印表 ：5,000元";
            RadioButton4.UseVisualStyleBackColor = true;
            // 
            // RadioButton5
            // 
            RadioButton5.AutoSize = true;
            RadioButton5.Location = new System.Drawing.Point(9, 45);
            RadioButton5.Name = "RadioButton5";
            RadioButton5.Size = new System.Drawing.Size(186, 16);
            RadioButton5.TabIndex = 1;
            RadioButton5.TabStop = true;
            RadioButton5.Text = "HP COLOR LJ-2500N：65,000元";
            RadioButton5.UseVisualStyleBackColor = true;
            // 
            // RadioButton6
            // 
            RadioButton6.AutoSize = true;
            RadioButton6.Location = new System.Drawing.Point(9, 23);
            RadioButton6.Name = "RadioButton6";
            RadioButton6.Size = new System.Drawing.Size(185, 16);
            RadioButton6.TabIndex = 0;
            RadioButton6.TabStop = true;
            RadioButton6.Text = "HP COLOR LJ-2500L：45,000元";
            RadioButton6.UseVisualStyleBackColor = true;
            // 
            // Button1
            // 
            Button1.Location = new System.Drawing.Point(313, 220);
            Button1.Name = "Button1";
            Button1.Size = new System.Drawing.Size(75, 23);
            Button1.TabIndex = 4;
            Button1.Text = "確定購買";
            Button1.UseVisualStyleBackColor = true;
            // 
            // Form1
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6f, 12f);
            this.AutoScaleMode = global::System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(530, 343);
            this.Controls.Add(Button1);
            this.Controls.Add(GroupBox3);
            this.Controls.Add(GroupBox2);
            this.Controls.Add(GroupBox1);
            this.Name = "Form1";
            Text = "Form1";
            GroupBox1.ResumeLayout(false);
            GroupBox1.PerformLayout();
            GroupBox2.ResumeLayout(false);
            GroupBox2.PerformLayout();
            GroupBox3.ResumeLayout(false);
            GroupBox3.PerformLayout();
            this.ResumeLayout(false);
        }

        internal virtual global::System.Windows.Forms.GroupBox GroupBox1
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _GroupBox1;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _GroupBox1 = value;
            }
        }

        private global::System.Windows.Forms.GroupBox _GroupBox1;
        internal virtual global::System.Windows.Forms.RadioButton RadioButton1
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _RadioButton1;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _RadioButton1 = value;
            }
        }

        private global::System.Windows.Forms.RadioButton _RadioButton1;
        internal virtual global::System.Windows.Forms.RadioButton RadioButton3
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _RadioButton3;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _RadioButton3 = value;
            }
        }

        private global::System.Windows.Forms.RadioButton _RadioButton3;
        internal virtual global::System.Windows.Forms.RadioButton RadioButton2
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _RadioButton2;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _RadioButton2 = value;
            }
        }

        private global::System.Windows.Forms.RadioButton _RadioButton2;
        internal virtual global::System.Windows.Forms.GroupBox GroupBox2
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _GroupBox2;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _GroupBox2 = value;
            }
        }

        private global::System.Windows.Forms.GroupBox _GroupBox2;
        internal virtual global::System.Windows.Forms.CheckBox CheckBox3
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _CheckBox3;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _CheckBox3 = value;
            }
        }

        private global::System.Windows.Forms.CheckBox _CheckBox3;
        internal virtual global::System.Windows.Forms.CheckBox CheckBox2
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _CheckBox2;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _CheckBox2 = value;
            }
        }

        private global::System.Windows.Forms.CheckBox _CheckBox2;
        internal virtual global::System.Windows.Forms.CheckBox CheckBox1
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _CheckBox1;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _CheckBox1 = value;
            }
        }

        private global::System.Windows.Forms.CheckBox _CheckBox1;
        internal virtual global::System.Windows.Forms.GroupBox GroupBox3
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _GroupBox3;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _GroupBox3 = value;
            }
        }

        private global::System.Windows.Forms.GroupBox _GroupBox3;
        internal virtual global::System.Windows.Forms.RadioButton RadioButton4
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _RadioButton4;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _RadioButton4 = value;
            }
        }

        private global::System.Windows.Forms.RadioButton _RadioButton4;
        internal virtual global::System.Windows.Forms.RadioButton RadioButton5
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _RadioButton5;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _RadioButton5 = value;
            }
        }

        private global::System.Windows.Forms.RadioButton _RadioButton5;
        internal virtual global::System.Windows.Forms.RadioButton RadioButton6
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _RadioButton6;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                _RadioButton6 = value;
            }
        }

        private global::System.Windows.Forms.RadioButton _RadioButton6;
        internal virtual global::System.Windows.Forms.Button Button1
        {
            [global::System.Diagnostics.DebuggerNonUserCode()]
            get
            {
                return _Button1;
            }

            [global::System.Diagnostics.DebuggerNonUserCode()]
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                if (_Button1 != null)
                {
                    _Button1.Click -= Button1_Click;
                }

                _Button1 = value;
                if (_Button1 != null)
                {
                    _Button1.Click += Button1_Click;
                }
            }
        }

        private global::System.Windows.Forms.Button _Button1;
        private void Button1_Click(object sender, global::System.EventArgs e)
        {
            int Num = default;
            if (RadioButton1.Checked)
                Num = 25000;
            else if (RadioButton2.Checked)
                Num = 15000;
            else if (RadioButton3.Checked)
                Num = 7000;
            if (CheckBox1.Checked)
                Num = checked(Num + 9000);
            if (CheckBox2.Checked)
                Num = checked(Num + 5000);
            if (CheckBox3.Checked)
                Num = checked(Num + 4000);
            if (RadioButton6.Checked)
                Num = checked(Num + 45000);
            else if (RadioButton5.Checked)
                Num = checked(Num + 65000);
            else if (RadioButton4.Checked)
                Num = checked(Num + 5000);
            global::System.Windows.Forms.MessageBox.Show("你買的物品總共金額為：" + global::Microsoft.VisualBasic.Strings.Format(Num, "C"), "money", global::System.Windows.Forms.MessageBoxButtons.OK, global::System.Windows.Forms.MessageBoxIcon.Asterisk);
        }
    }
}
