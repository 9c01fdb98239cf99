namespace exp5_2
{
	[global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
	public class Form1 : global::System.Windows.Forms.Form
	{
		private global::System.ComponentModel.IContainer components;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Button1")]
		private global::System.Windows.Forms.Button _Button1;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Button2")]
		private global::System.Windows.Forms.Button _Button2;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Button3")]
		private global::System.Windows.Forms.Button _Button3;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Button4")]
		private global::System.Windows.Forms.Button _Button4;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Button5")]
		private global::System.Windows.Forms.Button _Button5;
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("Button6")]
		private global::System.Windows.Forms.Button _Button6;

		[global::System.Diagnostics.DebuggerNonUserCode()]
		public Form1()
		{
			InitializeComponent();
		}

		[global::System.Diagnostics.DebuggerNonUserCode()]
		protected override void Dispose(bool disposing)
		{
			if (disposing && components != null)
			{
				components.Dispose();
			}
			base.Dispose(disposing);
		}

		[global::System.Diagnostics.DebuggerStepThrough()]
		private void InitializeComponent()
		{
			this.Button1 = new global::System.Windows.Forms.Button();
			this.Button2 = new global::System.Windows.Forms.Button();
			this.Button3 = new global::System.Windows.Forms.Button();
			this.Button4 = new global::System.Windows.Forms.Button();
			this.Button5 = new global::System.Windows.Forms.Button();
			this.Button6 = new global::System.Windows.Forms.Button();
			this.SuspendLayout();
			// 
			// Button1
			// 
			this.Button1.Location = new global::System.Drawing.Point(35, 46);
			this.Button1.Name = "Button1";
			this.Button1.Size = new global::System.Drawing.Size(233, 23);
			this.Button1.TabIndex = 0;
			this.Button1.Text = "MessageBox.Show：建議使用";
			this.Button1.UseVisualStyleBackColor = true;
			// 
			// Button2
			// 
			this.Button2.Location = new global::System.Drawing.Point(35, 82);
			this.Button2.Name = "Button2";
			this.Button2.Size = new global::System.Drawing.Size(233, 23);
			this.Button2.TabIndex = 1;
			this.Button2.Text = "Button2";
			this.Button2.UseVisualStyleBackColor = true;
			// 
			// Button3
			// 
			this.Button3.Location = new global::System.Drawing.Point(35, 118);
			this.Button3.Name = "Button3";
			this.Button3.Size = new global::System.Drawing.Size(233, 23);
			this.Button3.TabIndex = 2;
			this.Button3.Text = "MessageBox.Show：傳回數值";
			this.Button3.UseVisualStyleBackColor = true;
			// 
			// Button4
			// 
			this.Button4.Location = new global::System.Drawing.Point(35, 154);
			this.Button4.Name = "Button4";
			this.Button4.Size = new global::System.Drawing.Size(233, 23);
			this.Button4.TabIndex = 3;
			this.Button4.Text = "Button4";
			this.Button4.UseVisualStyleBackColor = true;
			// 
			// Button5
			// 
			this.Button5.Location = new global::System.Drawing.Point(35, 190);
			this.Button5.Name = "Button5";
			this.Button5.Size = new global::System.Drawing.Size(233, 23);
			this.Button5.TabIndex = 4;
			this.Button5.Text = "Button5";
			this.Button5.UseVisualStyleBackColor = true;
			// 
			// Button6
			// 
			this.Button6.Location = new global::System.Drawing.Point(35, 226);
			this.Button6.Name = "Button6";
			this.Button6.Size = new global::System.Drawing.Size(233, 23);
			this.Button6.TabIndex = 5;
			this.Button6.Text = "Button6";
			this.Button6.UseVisualStyleBackColor = true;
			// 
			// Form1
			// 
			this.AutoScaleDimensions = new global::System.Drawing.SizeF(6f, 12f);
			this.AutoScaleMode = global::System.Windows.Forms.AutoScaleMode.Font;
			this.ClientSize = new global::System.Drawing.Size(292, 318);
			this.Controls.Add(this.Button6);
			this.Controls.Add(this.Button5);
			this.Controls.Add(this.Button4);
			this.Controls.Add(this.Button3);
			this.Controls.Add(this.Button2);
			this.Controls.Add(this.Button1);
			this.Name = "Form1";
			this.Text = "Form1";
			this.ResumeLayout(false);
		}

		internal virtual global::System.Windows.Forms.Button Button1 {
			[global::System.Diagnostics.DebuggerNonUserCode()]
			get { return _Button1; }
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			[global::System.Diagnostics.DebuggerNonUserCode()]
			set {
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

		private void Button1_Click(object sender, global::System.EventArgs e)
		{
			//建議方式
			global::System.Windows.Forms.MessageBox.Show("Today is a good day", "Robin");
		}

		internal virtual global::System.Windows.Forms.Button Button2 {
			[global::System.Diagnostics.DebuggerNonUserCode()]
			get { return _Button2; }
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			[global::System.Diagnostics.DebuggerNonUserCode()]
			set {
				if (_Button2 != null)
				{
					_Button2.Click -= Button2_Click;
				}
				_Button2 = value;
				if (_Button2 != null)
				{
					_Button2.Click += Button2_Click;
				}
			}
		}

		private void Button2_Click(object sender, global::System.EventArgs e)
		{
			//方塊樣式
			global::System.Windows.Forms.MessageBox.Show("You are wrong", "wrong", global::System.Windows.Forms.MessageBoxButtons.YesNoCancel, global::System.Windows.Forms.MessageBoxIcon.Hand, global::System.Windows.Forms.MessageBoxDefaultButton.Button2);
		}

		internal virtual global::System.Windows.Forms.Button Button3 {
			[global::System.Diagnostics.DebuggerNonUserCode()]
			get { return _Button3; }
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			[global::System.Diagnostics.DebuggerNonUserCode()]
			set {
				if (_Button3 != null)
				{
					_Button3.Click -= Button3_Click;
				}
				_Button3 = value;
				if (_Button3 != null)
				{
					_Button3.Click += Button3_Click;
				}
			}
		}

		private void Button3_Click(object sender, global::System.EventArgs e)
		{
			//傳回數值，一定要養成宣告方式
			if (global::System.Windows.Forms.MessageBox.Show("你要離開系統嗎？", "exit", global::System.Windows.Forms.MessageBoxButtons.YesNo, global::System.Windows.Forms.MessageBoxIcon.Question, global::System.Windows.Forms.MessageBoxDefaultButton.Button2) == global::System.Windows.Forms.DialogResult.Yes)
				global::System.Windows.Forms.Application.Exit();
		}

		internal virtual global::System.Windows.Forms.Button Button4 {
			[global::System.Diagnostics.DebuggerNonUserCode()]
			get { return _Button4; }
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			[global::System.Diagnostics.DebuggerNonUserCode()]
			set {
				_Button4 = value;
			}
		}

		internal virtual global::System.Windows.Forms.Button Button5 {
			[global::System.Diagnostics.DebuggerNonUserCode()]
			get { return _Button5; }
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			[global::System.Diagnostics.DebuggerNonUserCode()]
			set {
				_Button5 = value;
			}
		}

		internal virtual global::System.Windows.Forms.Button Button6 {
			[global::System.Diagnostics.DebuggerNonUserCode()]
			get { return _Button6; }
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			[global::System.Diagnostics.DebuggerNonUserCode()]
			set {
				_Button6 = value;
			}
		}
	}
}
