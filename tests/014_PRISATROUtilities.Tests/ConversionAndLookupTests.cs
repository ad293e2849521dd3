using System;
using System.Data;
using System.Linq;
using System.Web.UI.WebControls;
using PRISATRO.Utilities;
using PRISATRO.Utilities.Database;
using Xunit;

namespace PRISATRO.Utilities.Tests
{
	public class ConversionAndLookupTests
	{
		[Fact]
		public void ToInt32GivesTheDefaultForMissingOrUnreadableValues()
		{
			Assert.Equal(42, PRISATROConvert.ToInt32(" 42 ", PRISATROConstants.InvalidNum));
			Assert.Equal(7, PRISATROConvert.ToInt32(7L, 0));
			Assert.Equal(PRISATROConstants.InvalidNum, PRISATROConvert.ToInt32(DBNull.Value, PRISATROConstants.InvalidNum));
			Assert.Equal(0, PRISATROConvert.ToInt32("abc", 0));
			Assert.Equal("", PRISATROConvert.ToString(null, ""));
		}

		[Fact]
		public void SqlFixDateReplacesDatesSqlServerCannotHoldWithTheInvalidDate()
		{
			Assert.Equal(PRISATROConstants.InvalidDate, PRISATROConvert.SQLFixDate(DateTime.MinValue));
			DateTime saved = new DateTime(2020, 5, 17, 10, 30, 0);
			Assert.Equal(saved, PRISATROConvert.SQLFixDate(saved));
			Assert.False(PRISATROConstants.IsValidDate(PRISATROConstants.InvalidDate));
			Assert.True(PRISATROConstants.IsValidDate(saved));
		}

		[Fact]
		public void StateTablesLineUpWithTheStateEnumeration()
		{
			int states = Enum.GetValues(typeof(USState)).Length;
			Assert.Equal(states, PRISATROConstants.StateAbbreviations.Length);
			Assert.Equal(states, PRISATROConstants.StateNames.Length);
			Assert.Equal(USState.Illinois, PRISATROConvert.StateAbbrevToEnum("il"));
			Assert.Equal(USState.Wyoming, PRISATROConvert.StateAbbrevToEnum("WY"));
			Assert.Equal(USState.NoneSelected, PRISATROConvert.StateAbbrevToEnum("ZZ"));

			DropDownList list = new DropDownList();
			EntryLib.FillStateDropDown(list);
			Assert.Equal("North Carolina", list.Items.FindByValue("NorthCarolina").Text);
		}

		[Fact]
		public void EnumListShowsDescriptionsAndKeepsMemberNamesAsValues()
		{
			DropDownList list = new DropDownList();
			EntryLib.FillListWithEnumAndDescription<EducationLevel>(list);
			Assert.Equal(Enum.GetValues(typeof(EducationLevel)).Length, list.Items.Count);
			Assert.Equal("DoctorMedicine", list.Items.FindByValue("MedicalDegree").Text);

			list.SelectedValue = "MedicalDegree";
			Assert.Equal(EducationLevel.MedicalDegree, EntryLib.GetListSelectedValueEnum<EducationLevel>(list));
		}

		[Fact]
		public void ConnectionStringPartsAreCutOutWithoutOverrunningTheText()
		{
			PRISATRODatabase db = new PRISATRODatabase("server=127.0.0.1;user id=app;pwd=x1;");
			Assert.Equal("x1", db.GetPasswordFromConnectionString());
			Assert.Equal("app", db.GetUserIDFromConnectionString());
			Assert.Equal("12345", EntryLib.FormatZipCode(" 123456 "));
			Assert.Equal("", StringLib.SubString("abc", 5, 2));
		}

		[Fact]
		public void IndexLookupIgnoresCaseAndFallsBackToTheDefault()
		{
			string[] codes = { "", "B", "S" };
			Assert.Equal(2, IndexLib.GetStringIndex("s", codes, 0));
			Assert.Equal(-1, IndexLib.GetStringIndex("Q", codes, -1));
			Assert.Equal(YesNoBlank.Yes, IndexLib.ArrayValueToEnum(typeof(YesNoBlank), "YES", PRISATROConstants.YesNoBlankTypeNames));
		}
	}
}
