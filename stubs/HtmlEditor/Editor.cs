// Stand-in for the HTML editor control (Design.Editor) that frmEmail creates; the program calls none of its members,
// so it is a plain control that shows nothing.
namespace Design
{
    public class Editor : System.Windows.Forms.UserControl
    {
    }
}
