namespace Valrador
{
	public partial class frmUserRights : global::System.Windows.Forms.Form
	{
		[global::System.Runtime.CompilerServices.AccessedThroughProperty("mnuTradingAc")]
		private global::System.Windows.Forms.ToolStripMenuItem _mnuTradingAc;
		
		internal virtual global::System.Windows.Forms.ToolStripMenuItem mnuTradingAc
		{
			[global::System.Diagnostics.DebuggerNonUserCode]
			get
			{
				return this._mnuTradingAc;
			}
			// The setter is synchronized, so assigning this property locks the form instance.
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			[global::System.Diagnostics.DebuggerNonUserCode]
			set
			{
				this._mnuTradingAc = value;
			}
		}

		private void frmUserRights_Load(object sender, global::System.EventArgs e)
		{
			// Runs before the chosen user's rights load, since the default administrator's rights
			// are the template.
			loadFirstUser("select * from tblUserRights where UserId='U00001'");
			// Quotes in the user id are doubled so the id stays inside the SQL string literal; a
			// null id becomes an empty string through the concatenation with "".
			loadNewUser("select * from tblUserRights where UserId='" + (ModFunction.UserIdForRights + "").Replace("'", "''") + "'");
		}

		// The template: each right ticked as the row's column of its name says (none without a row).
		private void loadFirstUser(string sql)
		{
			global::System.Data.DataTable dt = ModFunction.getSQLResult(sql, false);
			foreach (global::System.Windows.Forms.ToolStripMenuItem part in MenuStrip1.Items)
			{
				foreach (global::System.Windows.Forms.ToolStripMenuItem item in part.DropDownItems)
				{
					item.Checked = dt.Rows.Count > 0 && dt.Rows[0][item.Name] is bool right && right;
				}
			}
		}

		// The chosen user's row over the template: a column left empty keeps the template's tick.
		private void loadNewUser(string sql)
		{
			global::System.Data.DataTable dt = ModFunction.getSQLResult(sql, false);
			if (dt.Rows.Count == 0) return;
			foreach (global::System.Windows.Forms.ToolStripMenuItem part in MenuStrip1.Items)
			{
				foreach (global::System.Windows.Forms.ToolStripMenuItem item in part.DropDownItems)
				{
					if (dt.Rows[0][item.Name] is bool right) item.Checked = right;
				}
			}
		}
	}
}
