namespace Valrador
{
	public partial class frmCreditNoteControl : System.Windows.Forms.Form
	{
		internal System.Windows.Forms.Panel Panel2;
		internal System.Windows.Forms.Label lblPage;

		public frmCreditNoteControl()
		{
			InitializeComponent();
		}

		private void InitializeComponent()
		{
			this.Panel2 = new System.Windows.Forms.Panel();
			this.lblPage = new System.Windows.Forms.Label();
			this.SuspendLayout();
			//
			// Panel2
			//
			this.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
			this.Panel2.Location = new System.Drawing.Point(8, 8);
			this.Panel2.Name = "Panel2";
			this.Panel2.Size = new System.Drawing.Size(600, 360);
			this.Panel2.TabIndex = 0;
			//
			// lblPage
			//
			this.lblPage.AutoSize = true;
			this.lblPage.Cursor = System.Windows.Forms.Cursors.Hand;
			this.lblPage.Location = new System.Drawing.Point(8, 376);
			this.lblPage.Name = "lblPage";
			this.lblPage.TabIndex = 1;
			this.lblPage.Text = "Page No.1";
			this.lblPage.Click += new System.EventHandler(this.lblPage_Click);
			//
			// frmCreditNoteControl
			//
			this.ClientSize = new System.Drawing.Size(616, 400);
			this.Controls.Add(this.lblPage);
			this.Controls.Add(this.Panel2);
			this.Name = "frmCreditNoteControl";
			this.Text = "Credit Note";
			this.ResumeLayout(false);
			this.PerformLayout();
		}
	}
}
