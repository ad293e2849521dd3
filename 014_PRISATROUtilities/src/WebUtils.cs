using System;
using System.Data;
using System.Reflection;
using System.Security.Permissions;
using System.Security.Principal;
using System.Web;
using System.Web.Security;
using System.Xml.Serialization;
using System.Windows.Forms;
using System.Web.UI.WebControls;	


namespace PRISATRO.Utilities
{
	public sealed class WebUtils
	{
		private WebUtils()
		{
		}

		#region Add Content_ExpirationMaxAge_Headers
		public static void AddContentExpirationMaxAgeHeaders( int maxAgeMinutes )
		{
			TimeSpan _expiresTimeSpan = TimeSpan.FromMinutes(maxAgeMinutes);
			// The private "_maxAge" field of the response's cache policy is written by reflection
			// instead of through SetMaxAge. GetField returns null if no such field exists, and
			// SetValue would then throw.
			FieldInfo _maxAgeField = (HttpContext.Current.Response.Cache.GetType().GetField(
				"_maxAge", 
				BindingFlags.NonPublic | BindingFlags.Instance));
			_maxAgeField.SetValue(HttpContext.Current.Response.Cache, _expiresTimeSpan);
			HttpContext.Current.Response.Cache.SetCacheability(HttpCacheability.Public);
			// Expiry uses server local time plus the same span; for example, maxAgeMinutes 10 at
			// 12:00 gives 12:10.
			HttpContext.Current.Response.Cache.SetExpires(DateTime.Now.Add(_expiresTimeSpan));
			HttpContext.Current.Response.Cache.AppendCacheExtension("must-revalidate, proxy-revalidate");
		}
		#endregion

		#region Data Table Manipulation Methods
		/// <summary>
		/// Adds a new DataRow to a DataTable and sets the row's cell values
		/// </summary>
		/// <param name="inputTable">the DataTable in focus. It is usually a datasource for a HTML grid.</param>
		/// <param name="inputColumn1">the column for the first cell</param>
		/// <param name="rowNameCaption1">the value which will be written in the cell holding the row name</param>
		/// <returns>A prepared DataRow, ready to be added to a DataTable</returns>
		public static DataRow AddRowToTable(DataTable inputTable, DataColumn inputColumn1, string rowNameCaption1)
		{
			DataRow _aRow;
			_aRow = inputTable.NewRow();
			// The row joins the table before its cells are set, so the returned row already
			// belongs to inputTable. Adding it again throws.
			inputTable.Rows.Add(_aRow);

			_aRow[inputColumn1] = rowNameCaption1;

			return _aRow;
		}

		/// <summary>
		/// Increments the DataRow with one DataRow.
		/// </summary>
		/// <param name="inputTable">the DataTable in focus. It is usually a datasource for a HTML grid.</param>
		/// <param name="rowNameCaptionArray">the array of names of each column. Used to fill in the row appropriately.</param>
		public static DataRow AddRowToTable(DataTable inputTable, string[] rowNameCaptionArray)
		{
			DataRow _aRow;
			_aRow = inputTable.NewRow();
			inputTable.Rows.Add(_aRow);

			// Captions fill cells by position. The array must not be longer than the column count;
			// any columns past its end keep their defaults.
			for(int i = 0; i < rowNameCaptionArray.Length; i++)
			{
				_aRow[i] = rowNameCaptionArray[i];
			}

			return _aRow;
		}
		#endregion

		#region Bound field manipulation methods

		/// <summary>
		/// Adds a new boundField to the inputGridView.
		/// </summary>
		public static BoundField AddBoundFieldToGridView(GridView inputGridView, string inputDataFieldValue, string inputHeaderTextValue)
		{
			return AddBoundFieldToGridView(inputGridView, inputDataFieldValue, inputHeaderTextValue, null);
		}

		public static BoundField AddBoundFieldToGridView(GridView inputGridView, string inputDataFieldValue, string inputHeaderTextValue, Style inputClass)
		{
			BoundField _boundField = new BoundField();

			_boundField.DataField = inputDataFieldValue;
			_boundField.HeaderText = inputHeaderTextValue;
			// Only the style's CssClass is copied; a null style leaves the column without a class.
			if(inputClass != null) _boundField.ItemStyle.CssClass = inputClass.CssClass;

			inputGridView.Columns.Add(_boundField);

			return _boundField;
		}
		#endregion

	}
}
