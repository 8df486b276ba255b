// Stand-ins for the ActiveX controls the forms host: AxMSFlexGridLib.AxMSFlexGrid (MSFlexGrid, handed on to
// a DataGridView) and AxMSWinsockLib.AxWinsock (Winsock control; no member of it is called). There is no COM here.
using System.Windows.Forms;

namespace AxMSFlexGridLib
{
    /// <summary>A grid that hands on to DataGridView; the saved ActiveX state is accepted and not used.</summary>
    public class AxMSFlexGrid : DataGridView
    {
        public AxHost.State OcxState { get; set; }
    }
}

namespace AxMSWinsockLib
{
    /// <summary>The invisible Winsock control; the console calls none of its members.</summary>
    public class AxWinsock : Control
    {
        public AxWinsock() { Visible = false; }
    }
}
