using System;
using System.Collections.Generic;
using System.Data;
using System.Data.SqlClient;
using PRISATRO.Utilities;
using PRISATRO.Utilities.Database;
using Xunit;

namespace PRISATRO.Utilities.Tests
{
	[ClassStorage("tblUtilTestPolicy")]
	public class StoredPolicy : BaseStoredRecord
	{
		[PropertyStorage(SqlDbType.VarChar, Size = 10)]
		public string PolicyNumber { get; set; }

		[PropertyStorage(SqlDbType.Float)]
		public double Premium { get; set; }

		[PropertyStorage(SqlDbType.VarChar, Size = 25, EnumerationType = typeof(Duration))]
		public Duration TermDuration { get; set; }

		[PropertyStorage(SqlDbType.Variant, IsArrayList = true, ListItemType = typeof(StoredDriver))]
		public List<StoredDriver> Drivers { get; set; } = new List<StoredDriver>();
	}

	[ClassStorage("tblUtilTestDriver")]
	public class StoredDriver : BaseStoredRecord
	{
		[PropertyStorage(SqlDbType.Int, ForeignKeyClassType = typeof(StoredPolicy))]
		public int PolicyLinkID { get; set; } = PRISATROConstants.InvalidNum;

		[PropertyStorage(SqlDbType.VarChar, Size = 25)]
		public string Name { get; set; }
	}

	/// <summary>
	/// Runs against the SQL Server stand-in (stubs/SqlServer/start.sh) on 127.0.0.1 at port IP_SQL_PORT (default 14330);
	/// each test makes its own database.
	/// </summary>
	public class StoredRecordTests : IDisposable
	{
		private readonly List<string> m_databases = new List<string>();

		private static string MasterConnection
		{
			get { return "Data Source=" + Server + ";Initial Catalog=master;User Id=sa;Password=sa;"; }
		}

		public void Dispose()
		{
			SqlConnection.ClearAllPools();
			using (SqlConnection connection = new SqlConnection(MasterConnection))
			{
				connection.Open();
				foreach (string name in m_databases)
					new SqlCommand("DROP DATABASE " + name, connection).ExecuteNonQuery();
			}
		}

		private static string Server
		{
			get { return "127.0.0.1," + (Environment.GetEnvironmentVariable("IP_SQL_PORT") ?? "14330"); }
		}

		private string CreateDatabase()
		{
			string name = "UtilTest" + Guid.NewGuid().ToString("N").Substring(0, 8);
			using (SqlConnection connection = new SqlConnection(MasterConnection))
			{
				connection.Open();
				new SqlCommand("CREATE DATABASE " + name, connection).ExecuteNonQuery();
			}
			m_databases.Add(name);
			string conn = "Data Source=" + Server + ";Initial Catalog=" + name + ";User Id=sa;Password=sa;";
			using (SqlConnection connection = new SqlConnection(conn))
			{
				connection.Open();
				new SqlCommand("CREATE TABLE tblUtilTestPolicy (RecordID int IDENTITY(1,1) PRIMARY KEY, OriginalSaveDate datetime NULL, "
					+ "PolicyNumber varchar(10) NULL, Premium float NULL, TermDuration varchar(25) NULL)", connection).ExecuteNonQuery();
				new SqlCommand("CREATE TABLE tblUtilTestDriver (RecordID int IDENTITY(1,1) PRIMARY KEY, OriginalSaveDate datetime NULL, "
					+ "PolicyLinkID int NULL, Name varchar(25) NULL)", connection).ExecuteNonQuery();
			}
			return conn;
		}

		[Fact]
		public void ARecordWithItsChildListIsSavedAndLoadedBack()
		{
			string conn = CreateDatabase();
			StoredPolicy policy = new StoredPolicy { PolicyNumber = "AU-12345-LONGER", Premium = 812.5, TermDuration = Duration.Months };
			policy.Drivers.Add(new StoredDriver { Name = "Ann" });
			policy.Drivers.Add(new StoredDriver { Name = "Bob" });

			ObjectSqlDbPersistence saver = new ObjectSqlDbPersistence(policy);
			saver.OverrideConnectionString = conn;
			saver.SaveObject();

			Assert.NotEqual(PRISATROConstants.InvalidNum, policy.RecordID);

			StoredPolicy loaded = new StoredPolicy { RecordID = policy.RecordID };
			ObjectSqlDbPersistence loader = new ObjectSqlDbPersistence(loaded);
			loader.OverrideConnectionString = conn;
			Assert.True(loader.LoadObject());

			Assert.Equal("AU-12345-L", loaded.PolicyNumber);
			Assert.Equal(812.5, loaded.Premium);
			Assert.Equal(Duration.Months, loaded.TermDuration);
			Assert.True(PRISATROConstants.IsValidDate(loaded.OriginalSaveDate));
			Assert.Equal(new[] { "Ann", "Bob" }, loaded.Drivers.ConvertAll(d => d.Name).ToArray());
			Assert.All(loaded.Drivers, d => Assert.Equal(policy.RecordID, d.PolicyLinkID));

			using (SqlConnection connection = new SqlConnection(conn))
			{
				connection.Open();
				SqlCommand read = new SqlCommand("SELECT TermDuration FROM tblUtilTestPolicy WHERE RecordID = @id", connection);
				read.Parameters.AddWithValue("@id", policy.RecordID);
				Assert.Equal("Months", read.ExecuteScalar());
			}
		}

		[Fact]
		public void SavingAgainUpdatesTheRecordAndDeletesChildrenDroppedFromTheList()
		{
			string conn = CreateDatabase();
			StoredPolicy policy = new StoredPolicy { PolicyNumber = "P1" };
			policy.Drivers.Add(new StoredDriver { Name = "Ann" });
			policy.Drivers.Add(new StoredDriver { Name = "Bob" });
			ObjectSqlDbPersistence first = new ObjectSqlDbPersistence(policy);
			first.OverrideConnectionString = conn;
			first.SaveObject();

			policy.PolicyNumber = "P2";
			policy.Drivers.RemoveAt(0);
			ObjectSqlDbPersistence second = new ObjectSqlDbPersistence(policy);
			second.OverrideConnectionString = conn;
			second.SaveObject();

			StoredPolicy loaded = new StoredPolicy { RecordID = policy.RecordID };
			ObjectSqlDbPersistence loader = new ObjectSqlDbPersistence(loaded);
			loader.OverrideConnectionString = conn;
			Assert.True(loader.LoadObject());
			Assert.Equal("P2", loaded.PolicyNumber);
			Assert.Equal(new[] { "Bob" }, loaded.Drivers.ConvertAll(d => d.Name).ToArray());

			using (SqlConnection connection = new SqlConnection(conn))
			{
				connection.Open();
				Assert.Equal(1, Convert.ToInt32(new SqlCommand("SELECT COUNT(*) FROM tblUtilTestPolicy", connection).ExecuteScalar()));
				Assert.Equal(1, Convert.ToInt32(new SqlCommand("SELECT COUNT(*) FROM tblUtilTestDriver", connection).ExecuteScalar()));
			}
		}
	}
}
