using System;
using PRISATRO.IP.Service.BL.Common.DTO;
using Xunit;

namespace PRISATRO.IP.Service.BL.Common.DTO.Tests
{
	public class StorageFileInfoTests
	{
		private static readonly Guid Account = new Guid("0f8fad5b-d9cb-469f-a165-70867728950e");

		[Fact]
		public void AFolderPrefixGoesIntoTheContainerAndIsCutFromTheFileName()
		{
			StorageFileInfo info = new StorageFileInfo { AccountGUID = Account, StorageFilename = "2024_05/scan.pdf" };
			Assert.Equal(Account + ".2024_05", info.ContainerName);
			Assert.Equal("scan.pdf", info.Filename);

			StorageFileInfo plain = new StorageFileInfo { AccountGUID = Account, StorageFilename = "letter-2024.docx" };
			Assert.Equal(Account.ToString(), plain.ContainerName);
			Assert.Equal("letter-2024.docx", plain.Filename);
		}

		[Fact]
		public void TheDownloadPathJoinsTheConfiguredDirectoryAccountAndFileName()
		{
			StorageFileInfo info = new StorageFileInfo { AccountGUID = Account, StorageFilename = "2024_05\\scan.pdf" };
			Assert.Equal("/tmp/ipdownloads/" + Account + "\\scan.pdf", info.DownloadPathFilename);
		}
	}
}
