using System;
using System.Data;
using System.IO;
using PRISATRO.Utilities;
using PRISATRO.Utilities.Database;
using Xunit;

namespace PRISATRO.Utilities.Tests
{
	public class AppSettingsForTest : DesktopAppSettings
	{
		public string LastUser { get; set; }
	}

	/// <summary>
	/// A stored record without a ClassStorageAttribute, so it has no table.
	/// </summary>
	public class RecordWithoutTable : BaseStoredRecord
	{
		[PropertyStorage(SqlDbType.VarChar, Size = 20)]
		public string Name { get; set; }
	}

	public class SettingsAndPersistenceTests
	{
		[Fact]
		public void SettingsSavedToAFileComeBackWithTheirDerivedMembers()
		{
			string file = Path.Combine(Path.GetTempPath(), Guid.NewGuid() + ".xml");
			try
			{
				AppSettingsForTest settings = new AppSettingsForTest { LastUser = "jdoe" };
				settings.MainFormState.Bounds = new System.Drawing.Rectangle(10, 20, 640, 480);
				settings.SaveToFile(file);

				AppSettingsForTest loaded = DesktopAppSettings.LoadFromFile<AppSettingsForTest>(file);
				Assert.True(loaded.Loaded);
				Assert.Equal("jdoe", loaded.LastUser);
				Assert.Equal(new System.Drawing.Rectangle(10, 20, 640, 480), loaded.MainFormState.Bounds);
			}
			finally
			{
				File.Delete(file);
			}
		}

		[Fact]
		public void ARecordWithoutATableIsRefusedBeforeAnySqlIsSent()
		{
			ObjectSqlDbPersistence persist = new ObjectSqlDbPersistence(new RecordWithoutTable { Name = "x" });
			persist.OverrideConnectionString = "server=127.0.0.1,1;user id=nobody;pwd=none;Connect Timeout=1";
			Assert.Throws<PRISATRODatabaseException>(() => persist.SaveObject());
		}
	}
}
