/*
 * Clicking the page label toggles Panel2's visibility and swaps the label between page numbers.
 */
using System;

namespace Valrador
{
	public partial class frmCreditNoteControl
	{
		private void lblPage_Click(object sender, EventArgs e)
		{
			
			if (Panel2.Visible == false) {
				Panel2.Visible = true;
				// With Panel2 shown, the label reads Page No.1.
				lblPage.Text = "Page No.1";
			} else {
				Panel2.Visible = false;
				lblPage.Text = "Page No.2";
			}
		}
	}
}
