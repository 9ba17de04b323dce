namespace Valrador
{
    public partial class frmAccountMaster
    {
        internal System.Windows.Forms.DataGrid gridView;
        internal System.Windows.Forms.Button cmdExcel;
        internal System.Windows.Forms.Button cmdExcel2;

        public frmAccountMaster()
        {
            InitializeComponent();
        }

        private void InitializeComponent()
        {
            this.gridView = new System.Windows.Forms.DataGrid();
            this.cmdExcel = new System.Windows.Forms.Button();
            this.cmdExcel2 = new System.Windows.Forms.Button();
            ((System.ComponentModel.ISupportInitialize)(this.gridView)).BeginInit();
            this.SuspendLayout();
            //
            // gridView
            //
            this.gridView.DataMember = "";
            this.gridView.HeaderForeColor = System.Drawing.SystemColors.ControlText;
            this.gridView.Location = new System.Drawing.Point(8, 8);
            this.gridView.Name = "gridView";
            this.gridView.ReadOnly = true;
            this.gridView.Size = new System.Drawing.Size(860, 420);
            this.gridView.TabIndex = 0;
            this.gridView.Navigate += new System.Windows.Forms.NavigateEventHandler(this.gridView_Navigate);
            //
            // cmdExcel
            //
            this.cmdExcel.Location = new System.Drawing.Point(8, 436);
            this.cmdExcel.Name = "cmdExcel";
            this.cmdExcel.Size = new System.Drawing.Size(150, 30);
            this.cmdExcel.TabIndex = 1;
            this.cmdExcel.Text = "Export to Excel";
            this.cmdExcel.UseVisualStyleBackColor = true;
            this.cmdExcel.Click += new System.EventHandler(this.cmdExcel_Click);
            //
            // cmdExcel2
            //
            this.cmdExcel2.Location = new System.Drawing.Point(166, 436);
            this.cmdExcel2.Name = "cmdExcel2";
            this.cmdExcel2.Size = new System.Drawing.Size(150, 30);
            this.cmdExcel2.TabIndex = 2;
            this.cmdExcel2.Text = "Export All to Excel";
            this.cmdExcel2.UseVisualStyleBackColor = true;
            this.cmdExcel2.Click += new System.EventHandler(this.cmdExcel2_Click);
            //
            // frmAccountMaster
            //
            this.ClientSize = new System.Drawing.Size(876, 474);
            this.Controls.Add(this.cmdExcel2);
            this.Controls.Add(this.cmdExcel);
            this.Controls.Add(this.gridView);
            this.Name = "frmAccountMaster";
            this.Text = "Account Master";
            this.Load += new System.EventHandler(this.frmAccountMaster_Load);
            ((System.ComponentModel.ISupportInitialize)(this.gridView)).EndInit();
            this.ResumeLayout(false);
        }
    }
}
