/*
 * Declares shared types for the PRISATRO.Utilities namespace. These are two callback delegates for
 * a database queue, two file-manager structs, and a network share enum. There are also HTTP method
 * and media type enums, a US state list, a product interface with an effective date, and SQL
 * execute error codes in a nested Database namespace. None of these types carries logic of its
 * own. Each enum member takes its value from declaration order unless a value is set explicitly.
 */
using System;
using System.Collections.Generic;
using System.Data;
using System.Windows.Forms;

namespace PRISATRO.Utilities
{
    //****************************************************************************************************
    #region Enumerations
    #region DBQueue
    /// <summary>
    /// DBQueue delegate that supplies the parameters for a queued transaction
    /// </summary>
    public delegate List<PRISATRO.Utilities.Database.ITCSQLParameter> DBQueueGetParametersCallback(DBQueueTransaction transaction);
    /// <summary>
    /// DBQueue delegate when a user wants to know that a DBQueue item has completed
    /// </summary>
    public delegate void DBQueueItemExecutedCallback(DataSet result);
    #endregion
    #region File Manager
    /// <summary>
    /// Being a struct, a copy of CommandList shares the same two ArrayList references, so adding to
    /// Captions or Commands through a copy also changes the original.
    /// </summary>
    internal struct CommandList
    {
        public System.Collections.ArrayList Captions;
        public System.Collections.ArrayList Commands;
    }

    // Structure describing a single file type
    internal struct FileType
    {
        /// <summary>
        /// Commands is itself a struct, so reading it from a FileType yields a copy that still
        /// points at the same two lists.
        /// </summary>
        public CommandList Commands;
        public string Extension;
        public string ProperName;
        public string FullName;
        public string ContentType;
        public string IconPath;
        public short IconIndex;
    }
    #endregion
    #region Networking
    /// <summary>
    /// Disk through IPC take the implicit values 0 to 3 in order, while Special is set explicitly.
    /// </summary>
    [FlagsAttribute]
    public enum ShareType
    {
        Disk,
        Printer,
        Device,
        IPC,
        /// <summary>
        /// Special is int.MinValue, which sets only the sign bit, so it never overlaps the low
        /// values 0 to 3.
        /// </summary>
        Special = -2147483648
    }
    #endregion
    #region POST
    /// <summary>
    /// Get is 0, so an unset PostType defaults to Get.
    /// </summary>
    public enum PostType
    {
        Get,
        Post
    }
    /// <summary>
    /// Json is 0, so an unset MediaType defaults to Json.
    /// </summary>
    public enum MediaType
    {
        Json,
        Xml
    }
    #endregion
    #region Other
    public enum USState
    {
        /// <summary>
        /// NoneSelected is 0, so default(USState) means no state. DistrictOfColumbia and the
        /// territories are sorted by name among the states, so inserting a member renumbers every
        /// later one.
        /// </summary>
        NoneSelected,
        Alabama,
        Alaska,
        AmericanSamoa,
        Arizona,
        Arkansas,
        California,
        Colorado,
        Connecticut,
        Delaware,
        DistrictOfColumbia,
        Florida,
        Georgia,
        Guam,
        Hawaii,
        Idaho,
        Illinois,
        Indiana,
        Iowa,
        Kansas,
        Kentucky,
        Louisiana,
        Maine,
        Maryland,
        Massachusetts,
        Michigan,
        Minnesota,
        Mississippi,
        Missouri,
        Montana,
        Nebraska,
        Nevada,
        NewHampshire,
        NewJersey,
        NewMexico,
        NewYork,
        NorthCarolina,
        NorthDakota,
        Ohio,
        Oklahoma,
        Oregon,
        Pennsylvania,
        PuertoRico,
        RhodeIsland,
        SouthCarolina,
        SouthDakota,
        Tennessee,
        Texas,
        Utah,
        Vermont,
        VirginIslands,
        Virginia,
        Washington,
        WestVirginia,
        Wisconsin,
        Wyoming
    }
    #endregion
    #endregion
    //****************************************************************************************************
    #region Interfaces
    //****************************************************************************************************
    /// <summary>
    /// Implements effective date of an PRISATRO product
    /// </summary>
    public interface IITCProduct
    {
        DateTime ProductEffectiveDate { get; set; }
    }
    #endregion
    //****************************************************************************************************
    #region PRISATRO namespaces
    //****************************************************************************************************
    #region Database
    namespace Database
    {
        //************************************************************
        /// <summary>
        /// Error codes for an execute operation
        /// </summary>
        public enum ITCSQLErrors
        {
            /// <summary>
            /// NoError is 0, so a default ITCSQLErrors value reads as no error.
            /// </summary>
            NoError,
            OpenError,
            ExecuteError
        }
    }
    #endregion
    #endregion
    //****************************************************************************************************
}
