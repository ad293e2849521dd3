/*
 * Static helpers that fill, read and set ASP.NET list controls on entry pages, plus a few string
 * formatters. Fill methods either add ListItems directly or build an ArrayList and data-bind it,
 * and most overloads pass their defaults on to one full version. Where a fill method takes
 * addNone, the "No Coverage" item is added after the list is filled, at its top or bottom. Setters
 * match item values without regard to case. Getters parse SelectedValue back with bool.Parse or
 * Enum.Parse, so the values the fill methods write must parse as those types.
 */
using System;
using System.Collections.Generic;
using System.Web.UI.WebControls;
using System.Web.UI;
using System.Collections;
using System.Linq;

namespace PRISATRO.Utilities
{
	public sealed class EntryLib
	{
		/// <summary>
		/// Private constructor: the class only holds static members and cannot be created from
		/// outside.
		/// </summary>
		private EntryLib()
		{ }
		/// <summary>
		/// Reads __EVENTTARGET, the form field the __doPostBack script fills with the UniqueID of
		/// the control raising the post-back, and resolves it with FindControl. Returns null on a
		/// first request or when the field is empty, such as a post-back from a plain submit
		/// button.
		/// </summary>
		public static Control WhichControlPostedBack(Page page)
		{
			string ctrlname = page.Request.Params["__EVENTTARGET"];
			if (!string.IsNullOrEmpty(ctrlname))
				return page.FindControl(ctrlname);
			else
				return (null);
		}
		public static void FillDropDownEnumAndNames(ListControl listControl, Type typeOfEnum, string[] enumNames)
		{
			FillDropDownEnumAndNames(listControl, typeOfEnum, enumNames, false);
		}
		public static void FillDropDownEnumAndNames(ListControl listControl, Type typeOfEnum, string[] enumNames, bool addNone)
		{
			FillDropDownEnumAndNames(listControl, typeOfEnum, enumNames, addNone, false);
		}
		/// <summary>
		/// Clears the list and adds one item per enum member: the text is enumNames indexed by the
		/// member's integer value, and the item value is the member's name. The array needs an
		/// entry at every integer the enum uses, so for members 0, 1 and 5 it needs at least six
		/// entries.
		/// </summary>
		public static void FillDropDownEnumAndNames(ListControl listControl, Type typeOfEnum, string[] enumNames, bool addNone, bool addNoneToBottom)
		{
			listControl.Items.Clear();
			foreach (object enumElement in Enum.GetValues(typeOfEnum)) 
			{
				listControl.Items.Add(new ListItem(enumNames[(int)enumElement], Enum.GetName(typeOfEnum, enumElement)));
			}
			if (addNone)
				AddNoneToDropDownList(listControl, addNoneToBottom);
		}
		/// <summary>
		/// Binding an IDictionary enumerates DictionaryEntry objects, so "key" and "value" select
		/// their Key and Value properties; DataBinder finds properties without regard to case.
		/// </summary>
		public static void FillDropDownDictionary(ListControl listControl, IDictionary dictionary)
		{
			listControl.DataSource = dictionary;
			listControl.DataTextField = "value";
			listControl.DataValueField = "key";
			listControl.DataBind();
		}
		public static void FillStateDropDown(ListControl listControl)
		{
			FillDropDownEnumAndNames(listControl, typeof(USState), PRISATROConstants.StateNames);
		}
		/// <summary>
		/// bool.Parse accepts only "true" or "false" in any case, so the list's values must be such
		/// strings; any other selected value throws FormatException.
		/// </summary>
		public static bool GetYesNoVariableFromEntry(ListControl listControl)
		{
			return bool.Parse(listControl.SelectedValue);
		}
		public static USState GetStateVariableFromEntry(ListControl listControl)
		{
			// Parses the selected value as a USState member name ignoring case, the form
			// FillStateDropDown writes as item values; a null SelectedItem makes this throw.
			return (USState)Enum.Parse(typeof(USState), listControl.SelectedItem.Value, true);
		}
		public static void SetDropDownSelectedYesNo(ListControl listControl, bool value)
		{
			// Lower-cases "True"/"False"; SetDropDownSelected ignores case when matching anyway.
			SetDropDownSelected(listControl, value.ToString().ToLower());
		}
		public static void SetDropDownSelectedState(ListControl listControl, USState state)
		{
			SetDropDownSelectedFromEnumName(listControl, state.ToString());
		}
		public static void FillDropDownYesNo(ListControl listControl)
		{
			FillDropDownWithArrays(listControl, PRISATROConstants.YesNoNames, PRISATROConstants.TrueFalseNames);
		}
		public static void FillDropDownSpecialYesNoNames(ListControl listControl, string[] yesNoNames)
		{
			FillDropDownWithArrays(listControl, yesNoNames, PRISATROConstants.TrueFalseNames);
		}
		/// <summary>
		/// Selects the first item whose value equals selectedValue without regard to case. The
		/// current selection is cleared first so only one item stays selected; when nothing
		/// matches, the selection is left unchanged.
		/// </summary>
		public static void SetDropDownSelected(ListControl listControl, string selectedValue)
		{
			foreach (ListItem item in listControl.Items)
			{
				if (item.Value.ToUpper() == selectedValue.ToUpper())
				{
					if (listControl.SelectedItem != null)
						listControl.SelectedItem.Selected = false;
					item.Selected = true;
					break;
				}
			}
		}
		public static void SetDropDownSelectedFromEnumName(ListControl listControl, string enumNameValue)
		{
			SetDropDownSelected(listControl, enumNameValue);
		}
		/// <summary>
		/// Pairs texts[i] with values[i] by position, so values must be at least as long as texts.
		/// The items go in through DataSource, so DataBind replaces the existing items unless
		/// AppendDataBoundItems is set.
		/// </summary>
		public static void FillDropDownWithArrays(ListControl listControl, object[] texts, object[] values)
		{
			ArrayList itemList = new ArrayList();
			for (int i = 0; i < texts.Length; i++)
			{
				itemList.Add(new ListItem(texts[i].ToString(), values[i].ToString()));
			}
			listControl.DataTextField = "Text";
			listControl.DataValueField = "Value";
			listControl.DataSource = itemList;
			listControl.DataBind();
		}
		/// <summary>
		/// Same pairing as the object overload, but texts go through int.ToString(format), so
		/// format is a numeric format string such as "N0", not a composite one. An entry equal to
		/// PRISATROConstants.InvalidNum shows "None" when treatNeg1AsNone is set, and its value
		/// text is kept.
		/// </summary>
		public static void FillDropDownWithArrays(ListControl listControl, int[] texts, int[] values, string format, bool treatNeg1AsNone)
		{
			ArrayList itemList = new ArrayList();
			for (int i = 0; i < texts.Length; i++)
			{
				if (treatNeg1AsNone && texts[i] == PRISATROConstants.InvalidNum)
					itemList.Add(new ListItem("None", values[i].ToString()));
				else
					itemList.Add(new ListItem(texts[i].ToString(format), values[i].ToString()));
			}
			listControl.DataTextField = "Text";
			listControl.DataValueField = "Value";
			listControl.DataSource = itemList;
			listControl.DataBind();
		}
		/// <summary>
		/// Uses string.Format, so here format is a composite string: with "{0}K" the value 25
		/// becomes "25K".
		/// </summary>
		public static string[] FormatIntegerArray(int[] intArray, string format)
		{
			string[] formatArray = new string[intArray.Length];

			for (int i = 0; i < intArray.Length; i++)
				formatArray[i] = string.Format(format, intArray[i]);

			return formatArray;
		}
		static public void FocusEntry(WebControl focusControl)
		{
			FocusEntryWithDelay(focusControl, 1);
		}
		/// <summary>
		/// Emits a script block that calls focus() on the element with the control's ClientID after
		/// the delay, through window.setTimeout. The block is registered under a fixed type and
		/// key, so ClientScriptManager keeps only the first registration per page, and later calls
		/// in the same request have no effect.
		/// </summary>
		static public void FocusEntryWithDelay(WebControl focusControl, int delayMilliseconds)
		{
			if (!string.IsNullOrEmpty(focusControl.ClientID))
			{
				string blockContent = "";
				blockContent += "<script type='text/javascript'>\n";
				blockContent += "window.setTimeout('document.getElementById(\"";
				blockContent += focusControl.ClientID;
				blockContent += "\").focus();', " + delayMilliseconds.ToString() + ");\n";
				blockContent += "</script>\n";
				focusControl.Page.ClientScript.RegisterClientScriptBlock(
					focusControl.Page.ClientScript.GetType(),
					"focusEntryWithDelay",
					blockContent);
			}
		}
		/// <summary>
		/// Joins one row of limits with "/", showing 1000 as "1 Mil" when abbreviateMillionLimit is
		/// set, then cuts at the first "/-1" and appends " CSL". For {100, 300, -1} the joined text
		/// is "100/300/-1", "/-1" is found at index 7, and the result is "100/300 CSL". A null
		/// array yields an empty string.
		/// </summary>
		static public string GetMultiLimitString(int[] limitArray, bool abbreviateMillionLimit = false)
		{
			string result = "";
			if (limitArray == null)
				return string.Empty;

			for (int i = 0; i < limitArray.Length; i++)
			{
				result += (limitArray[i] == 1000 && abbreviateMillionLimit ? "1 Mil" : limitArray[i].ToString());
				if (i < limitArray.Length - 1)
					result += "/";
			}

			// Replace limit minus 1 with CSL
			int indexOf = result.IndexOf("/-1", System.StringComparison.OrdinalIgnoreCase);
			if (indexOf >= 0)
			{
				// Everything from "/-1" to the end is dropped, including any limits listed after
				// it.
				result = result.Remove(indexOf, result.Length - indexOf);
				result = string.Format("{0} {1}", result, "CSL");
			}

			return result;
		}
		/// <summary>
		/// Inserts the "No Coverage" item with value "None" at index 0 by default, or appends it
		/// when addToBottom is set. It does not look for an existing one, so calling it twice adds
		/// two.
		/// </summary>
		public static void AddNoneToDropDownList(ListControl listControl, bool addToBottom)
		{
			if (!addToBottom)
				listControl.Items.Insert(0, new ListItem("No Coverage", "None"));
			else
				listControl.Items.Add(new ListItem("No Coverage", "None"));
		}
		public static void AddNoneToDropDownList(ListControl listControl)
		{
			AddNoneToDropDownList(listControl, false);
		}

		static public void FillMultiLimitEntry(ListControl listControl, int[][] limitArray, bool addNone)
		{
			FillMultiLimitEntry(listControl, limitArray, addNone, false, false);
		}

		/// <summary>
		/// A null control is ignored and a null array clears the list, but non-null rows are
		/// appended to the items already there. Each row becomes one item whose text comes from
		/// GetMultiLimitString. Its value turns "1 Mil" back into "1000", so {1000, -1} with
		/// abbreviation gives the text "1 Mil CSL" and the value "1000 CSL".
		/// </summary>
		static public void FillMultiLimitEntry(ListControl listControl, int[][] limitArray, bool addNone, bool addNoneToBottom, bool abbreviateMillionLimit = false)
		{
			if (listControl == null)
				return;

			if (limitArray == null)
			{
				listControl.Items.Clear();
			}
			else
			{
				foreach (int[] limitRow in limitArray)
				{
					string limitStr = GetMultiLimitString(limitRow, abbreviateMillionLimit);
					listControl.Items.Add(new ListItem(limitStr, (abbreviateMillionLimit && limitStr.Contains("1 Mil") ? limitStr.Replace("1 Mil", "1000") : limitStr)));
				}
			}

			if (addNone)
				AddNoneToDropDownList(listControl, addNoneToBottom);
		}

		static public void FillSingleLimitEntry(ListControl listControl, int[] limitArray, bool addNone)
		{
			FillSingleLimitEntry(listControl, limitArray, addNone, false, false);
		}

		/// <summary>
		/// Adds one item per limit, valued with the plain number; the text reads "1 Mil" only for
		/// 1000 with abbreviateMillionLimit. Items are appended, and only a null array clears the
		/// list.
		/// </summary>
		static public void FillSingleLimitEntry(ListControl listControl, int[] limitArray, bool addNone, bool addNoneToBottom, bool abbreviateMillionLimit = false)
		{
			if (limitArray == null)
			{
				listControl.Items.Clear();
			}
			else
			{
				foreach (int limitElement in limitArray)
				{
					listControl.Items.Add(new ListItem(
						(abbreviateMillionLimit && limitElement == 1000 ? "1 Mil" : limitElement.ToString()), limitElement.ToString()));
				}
			}

			if (addNone)
				AddNoneToDropDownList(listControl, addNoneToBottom);
		}

        /// <summary>
        /// Adds the plain limits first. The unlimited item is added only when addUnlimitedLimit is
        /// set and both its value and text are given, so it comes after the limits and before a
        /// bottom "No Coverage" item.
        /// </summary>
        static public void FillSingleLimitEntry(ListControl listControl, int[] limitArray, bool addNone, bool addNoneToBottom, bool addUnlimitedLimit, int? unlimitedLimitValue, string unlimitedLimitStr)
        {
            if (limitArray == null)
            {
                listControl.Items.Clear();
            }
            else
            {
                foreach (int limitElement in limitArray)
                    listControl.Items.Add(new ListItem(limitElement.ToString(), limitElement.ToString()));
            }

            if (addUnlimitedLimit && unlimitedLimitValue.HasValue && unlimitedLimitStr != null)
                listControl.Items.Add(new ListItem(unlimitedLimitStr, unlimitedLimitValue.ToString()));

            if (addNone)
                AddNoneToDropDownList(listControl, addNoneToBottom);
        }

		/// <summary>
		/// The length check runs before Clear, so on a mismatch the list keeps its old items.
		/// </summary>
		static public void FillDropDownNamesAndChars(ListControl listControl, string[] names, string[] chars)
		{
			if (names.Length != chars.Length)
				throw new ApplicationException("Character array size does not match name array size.");

			listControl.Items.Clear();

			for (int i = 0; i < names.Length; i++)
			{
				listControl.Items.Add(new ListItem(names[i], chars[i]));
			}
		}
		/// <summary>
		/// Trims the input and, when exactly six characters remain, keeps the first five, so
		/// "12345-" becomes "12345"; other lengths pass through unchanged. A null input throws.
		/// </summary>
		static public string FormatZipCode(string zipCode)
		{
			zipCode = zipCode.Trim();
			if (zipCode.Length == 6)
				zipCode = StringLib.SubString(zipCode, 0, 5);
			return zipCode;
		}

		/// <summary>
		/// The list is cleared before the IsEnum check, so a non-enum type leaves it empty when the
		/// exception is thrown.
		/// </summary>
		static public void FillListWithEnumAndDescription<TEnum>(ListControl list) where TEnum : struct
		{
			list.Items.Clear();

			if (!typeof(TEnum).IsEnum)
				throw new ArgumentException("TEnum must be an enumerated type.");

			// Get list of enum values and associated description (including description of each type from the DescriptionAttribute)
			List<KeyValuePair<string, string>> enumVals = EnumHelper.GetValuesAndDescription(typeof(TEnum));

			// Copy fields to list -- use enumeration value as control's list value and enumeration description as control's text
			foreach (KeyValuePair<string, string> enumVal in enumVals)
				list.Items.Add(new ListItem(enumVal.Value, enumVal.Key));
		}

		/// <summary>
		/// Enum.Parse here is case-sensitive, unlike GetStateVariableFromEntry. A numeric string
		/// also parses, even one that matches no member.
		/// </summary>
		static public TEnum GetListSelectedValueEnum<TEnum>(ListControl list) where TEnum : struct
		{
			return (TEnum)Enum.Parse(typeof(TEnum), list.SelectedValue);
		}

		static public void SetListSelectedValueEnum<TEnum>(ListControl list, TEnum value) where TEnum : struct
		{
			// Uses the member's name from ToString, the same form GetListSelectedValueEnum parses
			// back.
			list.SelectedValue = value.ToString();
		}

		static public void FillMaritalDropDown(ListControl listControl)
		{
			FillDropDownEnumAndNames(listControl, typeof(Maritals), PRISATROConstants.MaritalNames);
		}

		static public void FillYesNoBlankDropDown(ListControl listControl)
		{
			FillDropDownEnumAndNames(listControl, typeof(YesNoBlank), PRISATROConstants.YesNoBlankTypeNames);
		}

		/// <summary>
		/// Finds aChar in charArray without regard to case and returns the name at the same index,
		/// reversing the pairing FillDropDownNamesAndChars binds. An unmatched character returns an
		/// empty string.
		/// </summary>
		public static string GetNameFromChar(string aChar, string[] charArray, string[] nameArray)
		{
			for (int index = 0; index < charArray.Length; index++)
			{
				if (charArray[index].ToLower() == aChar.ToLower())
					return (nameArray[index]);
			}

			return (string.Empty);
		}
	}
}
