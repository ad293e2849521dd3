using System;
using System.Data.Common;
using System.Data.OleDb;
using System.Data.SqlClient;
using System.IO.Compression;
using System.Runtime.Serialization.Formatters;
using System.Runtime.Serialization.Formatters.Binary;
using System.Web;
using System.Web.SessionState;
using System.Windows.Forms;

namespace PRISATRO.Utilities {
  #region Various Utilities

  /// <summary>
  ///     Thrown by an PRISATRO.Utilities method when an invalid email address part is encountered.
  /// </summary>
  [System.Serializable()]
  public class InvalidEmailPartException : FormatException
  {
    /// <summary>
    ///     Initializes a new instance of PRISATRO.Utilities.InvalidEmailPartException.
    /// </summary>        
    public InvalidEmailPartException(string message) : base(message) {}
        
    /// <summary>
    ///     Initializes a new instance of PRISATRO.Utilities.InvalidEmailPartException.
    /// </summary>        
    public InvalidEmailPartException() {}

    /// <summary>
    ///     Initializes a new instance of PRISATRO.Utilities.InvalidEmailPartException.
    /// </summary>        
    public InvalidEmailPartException(string message, Exception innerException) : base(message, innerException) {}

    /// <summary>
    ///     Initializes a new instance of PRISATRO.Utilities.InvalidEmailPartException.
    /// </summary>        
    protected InvalidEmailPartException(System.Runtime.Serialization.SerializationInfo info, System.Runtime.Serialization.StreamingContext context) : base(info, context) {}
  }
  #endregion

}
