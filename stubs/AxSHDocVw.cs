// Stand-in for the Windows Forms wrapper of the web browser ActiveX control, a renderer that
// can't be had here. A plain control that draws only its background: Form1 sets its layout and
// OcxState and initialises it through ISupportInitialize.
namespace AxSHDocVw
{
    using System.ComponentModel;
    using System.Windows.Forms;

    public class AxWebBrowser : Control, ISupportInitialize
    {
        public AxHost.State OcxState { get; set; }

        public void BeginInit()
        {
        }

        public void EndInit()
        {
        }
    }
}
