/*
 * Declares two UI enums, CaesarMode and InterfaceMessageType, whose members each carry a
 * Description attribute matching the member name; the Delegates region is empty.
 */
using System.ComponentModel;
using System.Windows.Forms;

namespace PRISATRO.Utilities
{
    //***************************************************************************
    #region Generic controls
    #region Enumerations
    #region CaesarMode
    /// <summary>
    /// CaesarMode enumerator
    /// </summary>
    public enum CaesarMode
    {
        /// <summary>
        /// Description text is read through reflection, so renaming a member leaves its description
        /// unchanged unless the attribute is edited too; Normal is 0 and is the default.
        /// </summary>
        [DescriptionAttribute("Normal")]
        Normal,
        [DescriptionAttribute("BridgeOnly")]
        BridgeOnly
    }
    #endregion
    #region InterfaceMessageType
    /// <summary>
    /// Kinds of interface messages
    /// </summary>
    public enum InterfaceMessageType
    {
        /// <summary>
        /// Information is 0, so an unset message type reads as Information.
        /// </summary>
        [DescriptionAttribute("Information")]
        Information,
        [DescriptionAttribute("Warning")]
        Warning,
        [DescriptionAttribute("Error")]
        Error,
        [DescriptionAttribute("Success")]
        Success
    }
    #endregion
    #endregion
    //---------------------------------------------------------------------------
    #region Delegates
    #endregion
    #endregion
    //---------------------------------------------------------------------------
}
