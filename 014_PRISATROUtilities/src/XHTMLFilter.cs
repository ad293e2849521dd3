/*
 * Rewrites rendered page markup toward XHTML in four passes: a script tag's language attribute
 * becomes type="text/javascript", language attributes on input tags are dropped, the hidden
 * view-state input is wrapped in a div, and each document.all[...] becomes
 * document.getElementById(...).
 */
using System;
using System.Text.RegularExpressions;

namespace PRISATRO.Utilities
{
	public sealed class XHTMLFilter
	{
		public static string CleanStream(string pageText)
		{
			Regex x = new Regex("script\\s+(language=\"javascript\")", RegexOptions.IgnoreCase);
			pageText = x.Replace(pageText, new MatchEvaluator(ScriptAttributeMatch));

			x = new Regex("<input.*?(language=\"javascript\")", RegexOptions.IgnoreCase);
			pageText = x.Replace(pageText, new MatchEvaluator(InputScriptAttributeMatch));

			x = new Regex("<input\\s+type=\"hidden\"\\s+name=\"__VIEWSTATE\"\\s+value=\"([^\"]+)\"\\s+/>", RegexOptions.IgnoreCase);
			pageText = x.Replace(pageText, new MatchEvaluator(ViewstateMatch));

			int index;

			do
			{
				// Each pass rewrites the first document.all[ left and searches again from the
				// start, ending when none remains; 13 is the length of document.all[. For example,
				// document.all["x"] becomes document.getElementById("x"), closing at the first ]
				// after the match.
				index  = pageText.IndexOf("document.all[", StringComparison.OrdinalIgnoreCase);
				if(index != PRISATROConstants.InvalidNum)
				{
					pageText = pageText.Remove(index, 13);
					pageText = pageText.Insert(index, "document.getElementById(");

					int end = pageText.IndexOf("]", index, StringComparison.OrdinalIgnoreCase);
					pageText = pageText.Remove(end, 1);
					pageText = pageText.Insert(end, ")");
				}
			}while(index != PRISATROConstants.InvalidNum);

			return pageText;
		}

		static private string ViewstateMatch(Match m)
		{
			return "<div>" + m.ToString() + "</div>";
		}

		static private string ScriptAttributeMatch(Match m)
		{
			return m.ToString().Replace(m.Groups[1].ToString(),"type=\"text/javascript\"");
		}

		static private string InputScriptAttributeMatch(Match m)
		{
			return m.ToString().Replace(m.Groups[1].ToString(),"");
		}
	}
}
