using System.Runtime.CompilerServices;
namespace WindowsApplication1
{
	public partial class Form2 : System.Windows.Forms.Form
	{
		[System.Diagnostics.DebuggerNonUserCode()]
		public Form2()
		{
			InitializeComponent();
		}

		//Form overrides dispose to clean up the component list.
		[System.Diagnostics.DebuggerNonUserCode()]
		protected override void Dispose(bool disposing)
		{
			if (disposing && components != null)
			{
				components.Dispose();
			}
			base.Dispose(disposing);
		}

		//Required by the Windows Form Designer
		private System.ComponentModel.IContainer components;

		[System.Diagnostics.DebuggerStepThrough()]
		private void InitializeComponent()
		{
			this.WebAddress = new System.Windows.Forms.TextBox();
			this.GoButton = new System.Windows.Forms.Button();
			this.WebBrowser1 = new System.Windows.Forms.WebBrowser();
			this.SuspendLayout();
			//
			//WebAddress
			//
			this.WebAddress.Location = new System.Drawing.Point(12, 12);
			this.WebAddress.Name = "WebAddress";
			this.WebAddress.Size = new System.Drawing.Size(519, 20);
			this.WebAddress.TabIndex = 0;
			//
			//GoButton
			//
			this.GoButton.Location = new System.Drawing.Point(537, 10);
			this.GoButton.Name = "GoButton";
			this.GoButton.Size = new System.Drawing.Size(75, 23);
			this.GoButton.TabIndex = 1;
			this.GoButton.Text = "Go";
			this.GoButton.UseVisualStyleBackColor = true;
			//
			//WebBrowser1
			//
			this.WebBrowser1.Anchor = System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Left | System.Windows.Forms.AnchorStyles.Right;
			this.WebBrowser1.Location = new System.Drawing.Point(12, 39);
			this.WebBrowser1.MinimumSize = new System.Drawing.Size(20, 20);
			this.WebBrowser1.Name = "WebBrowser1";
			this.WebBrowser1.Size = new System.Drawing.Size(600, 390);
			this.WebBrowser1.TabIndex = 2;
			//
			//Form2
			//
			this.AcceptButton = this.GoButton;
			this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
			this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
			this.ClientSize = new System.Drawing.Size(624, 441);
			this.Controls.Add(this.WebBrowser1);
			this.Controls.Add(this.GoButton);
			this.Controls.Add(this.WebAddress);
			this.Name = "Form2";
			this.Text = "Web Browser";
			this.ResumeLayout(false);
			this.PerformLayout();
		}
		internal System.Windows.Forms.TextBox WebAddress;
		internal System.Windows.Forms.WebBrowser WebBrowser1;

		internal System.Windows.Forms.Button _GoButton;

		internal System.Windows.Forms.Button GoButton
		{
			[System.Diagnostics.DebuggerNonUserCode()]
			get { return _GoButton; }

			[MethodImpl(MethodImplOptions.Synchronized)]
			[System.Diagnostics.DebuggerNonUserCode()]
			set
			{
				if (_GoButton != null)
				{
					_GoButton.Click -= GoButton_Click;
				}
				_GoButton = value;
				if (_GoButton != null)
				{
					_GoButton.Click += GoButton_Click;
				}
			}
		}
	}
}
