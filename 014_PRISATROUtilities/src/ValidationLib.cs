/*
 * Rewrites ASP.NET validator error messages so each begins with an HTML link that, when clicked,
 * focuses the validated control in the browser, selects its text when it is a TextBox, and returns
 * false so the empty href does not navigate; the original message follows after a colon. The limit
 * helpers add this link to a RangeValidator, then fill its minimum and maximum into the message
 * and tooltip format strings and cap the text box length.
 */
using System;
using System.Web.UI.WebControls;

namespace PRISATRO.Utilities
{
	public sealed class ValidationLib
	{
		private ValidationLib()
		{
		}

		/// <summary>
		/// The target is found with the validator's Parent.FindControl, so it must sit in the same
		/// naming container; otherwise FindControl returns null and reading ClientID throws.
		/// Caption Age and message Required give a link reading Age followed by ": Required".
		/// </summary>
		static public void PrependHrefToValidatorMessage(BaseValidator theValidator, string hrefCaption)
		{
			string s = theValidator.ErrorMessage;
			theValidator.ErrorMessage = "<a href='' title='Click here to go to the offending entry.' onclick='javascript: document.getElementById(\"" + theValidator.Parent.FindControl(theValidator.ControlToValidate).ClientID + "\").focus(); ";
			
			if(theValidator.Parent.FindControl(theValidator.ControlToValidate) is TextBox)
				theValidator.ErrorMessage += "document.getElementById(\"" + theValidator.Parent.FindControl(theValidator.ControlToValidate).ClientID + "\").select(); ";

			theValidator.ErrorMessage += "return false;'>" + hrefCaption + "</a>: " + s;
		}

		/// <summary>
		/// Same as above, with hrefTitle inserted as given inside the single-quoted title
		/// attribute.
		/// </summary>
		static public void PrependHrefToValidatorMessage(BaseValidator theValidator, string hrefCaption, string hrefTitle)
		{
			string s = theValidator.ErrorMessage;
			theValidator.ErrorMessage = "<a href='' title='" + hrefTitle + "' onclick='javascript: document.getElementById(\"" + theValidator.Parent.FindControl(theValidator.ControlToValidate).ClientID + "\").focus(); ";
			
			if(theValidator.Parent.FindControl(theValidator.ControlToValidate) is TextBox)
				theValidator.ErrorMessage += "document.getElementById(\"" + theValidator.Parent.FindControl(theValidator.ControlToValidate).ClientID + "\").select(); ";

			theValidator.ErrorMessage += "return false;'>" + hrefCaption + "</a>: " + s;
		}

		/// <summary>
		/// Looks up ControlToValidate inside controlToFocus, and adds the select call when
		/// controlToFocus itself is a TextBox, not the control found.
		/// </summary>
		static public void PrependHrefToValidatorMessage(BaseValidator theValidator, string hrefCaption, string hrefTitle, WebControl controlToFocus)
		{
			string s = theValidator.ErrorMessage;
			theValidator.ErrorMessage = "<a href='' title='" + hrefTitle + "' onclick='javascript: document.getElementById(\"" + controlToFocus.FindControl(theValidator.ControlToValidate).ClientID + "\").focus(); ";
			
			if(controlToFocus is TextBox)
				theValidator.ErrorMessage += "document.getElementById(\"" + controlToFocus.FindControl(theValidator.ControlToValidate).ClientID + "\").select(); ";

			theValidator.ErrorMessage += "return false;'>" + hrefCaption + "</a>: " + s;
		}

		/// <summary>
		/// The link is prepended before String.Format, so {0} and {1} in the original message and
		/// tooltip become the minimum and maximum. MaxLength counts only the maximum's characters:
		/// 1 to 120 gives 3, and a minimum of -10 with maximum 10 gives 2, too short to type -10.
		/// </summary>
		static public void InitializeLimitValidator(RangeValidator limitValidator, int minimumValue, int maximumValue, string hrefCaption, TextBox controlToValidate)
		{
			PrependHrefToValidatorMessage(limitValidator, hrefCaption);

			limitValidator.MinimumValue = minimumValue.ToString();
			limitValidator.MaximumValue = maximumValue.ToString();
			limitValidator.ErrorMessage = String.Format(limitValidator.ErrorMessage, limitValidator.MinimumValue, limitValidator.MaximumValue);
			limitValidator.ToolTip = String.Format(limitValidator.ToolTip, limitValidator.MinimumValue, limitValidator.MaximumValue);

			controlToValidate.MaxLength = maximumValue.ToString().Length;
		}

		/// <summary>
		/// Same steps with string bounds; MaxLength is the maximum's character count, e.g. 99999
		/// gives 5.
		/// </summary>
		static public void InitializeLimitValidator(RangeValidator limitValidator, string minimumValue, string maximumValue, string hrefCaption, TextBox controlToValidate)
		{
			PrependHrefToValidatorMessage(limitValidator, hrefCaption);

			limitValidator.MinimumValue = minimumValue.ToString();
			limitValidator.MaximumValue = maximumValue.ToString();
			limitValidator.ErrorMessage = String.Format(limitValidator.ErrorMessage, limitValidator.MinimumValue, limitValidator.MaximumValue);
			limitValidator.ToolTip = String.Format(limitValidator.ToolTip, limitValidator.MinimumValue, limitValidator.MaximumValue);

			controlToValidate.MaxLength = maximumValue.ToString().Length;
		}
	}
}
