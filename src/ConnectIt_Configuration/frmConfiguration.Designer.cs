namespace ConnectIt_Configuration
{
    using System.Diagnostics;
    using System.Windows.Forms;
    using hit;

    public partial class frmConfiguration : Form
    {

        public frmConfiguration() : base()
        {
            this.Load += this.frmConfiguration_Load;
            this.pblnDisplayGridError = true;
            this.pobjUM = new hit.Shared.Response.UserMessaging();
            this.pobjFunc = new hit.Shared.General.Functions();
            this.pblnTaxLoaded = false;
            this.pblnConfigLoaded = false;
            InitializeComponent();
        }

        [DebuggerNonUserCode()]
        protected override void Dispose(bool disposing)
        {
            if (disposing && this.components != null)
            {
                this.components.Dispose();
            }
            base.Dispose(disposing);
        }
    }
}
