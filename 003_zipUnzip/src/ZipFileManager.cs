/*
 * Builds a zip archive from a single file or a folder tree with SharpZipLib, and extracts an
 * archive into a folder. The source path and archive name live in fields set by the constructor or
 * setters. CompressFolder opens the output stream, walks the path through _CompressFolder and
 * AddFile, writes each file as one entry via WriteZipEntry, and finishes and closes the stream
 * even if the walk throws. DeCompressFile reads the entries in order and writes each under the
 * target folder, recreating subfolders.
 */
using System;
using System.IO;
using System.Windows.Forms;
using ICSharpCode.SharpZipLib.Zip;
using ICSharpCode.SharpZipLib.Zip.Compression;
namespace zipUnzip
{
	public class ZipFileManager
	{
		FileStream ZipFileStream;
		ZipOutputStream ZipStream;
		/// <summary>
		/// Source path when compressing, and the default target folder when extracting.
		/// </summary>
		string ZipFolderName;
		string ZipFileName;
		
		
		public ZipFileManager(string zipFolderPath, string zipFileName)
		{
			ZipFolderName = zipFolderPath.Trim();
			ZipFileName = zipFileName.Trim();
		}

		public void SetZipFile( string zipName)
		{
			ZipFileName = zipName.Trim();
		}
		public void SetFolder( string zipFolderPath)
		{
			ZipFolderName = zipFolderPath.Trim();
		}

		private void WriteZipEntry(string FileToZip)
		{
			//  Define read stream
			FileStream StreamToZip = new FileStream(FileToZip, FileMode.Open, FileAccess.Read);
			try
			{
				//  extract file name
				string strippingValue = File.Exists(ZipFolderName) ? Path.GetDirectoryName(ZipFolderName) : ZipFolderName;
				// Makes the entry name relative to the source. With folder C:\data, file
				// C:\data\sub\a.txt becomes sub\a.txt; if the source is the file C:\data\a.txt,
				// its directory is stripped, giving a.txt.
				string strippedName = FileToZip.Substring(strippingValue.Length).TrimStart('\\', '/'); 

				//  Add file to zip
				ZipEntry ZipEntry = new  ZipEntry(strippedName);

				//  IMPORTANT: need to do a putNextEntry every time, before storing something in the zip file
				ZipStream.PutNextEntry(ZipEntry);

				//  Add file content to zip
				byte[] buffer = new byte[16384]; 
				int count = StreamToZip.Read(buffer, 0, buffer.Length); 

				ZipStream.Write(buffer, 0, count);
				// Keeps reading until the total bytes copied reach the file length; count already
				// holds the first read.
				while (count < StreamToZip.Length)
				{ 
					int length = StreamToZip.Read(buffer, 0, buffer.Length); 
					ZipStream.Write(buffer, 0, length);
					count += length;
				} 
			}
			finally
			{
				//Wrap up operation		
				StreamToZip.Close();
			}
		}


		private void OpenStream()
		{
			ZipFileStream = File.Create( ZipFileName );
			ZipStream = new ZipOutputStream( ZipFileStream );
		}

		private void CloseStream()
		{
			ZipStream.Finish();
			ZipStream.Close();
		}

		public int CompressFolder(bool recursive)
		{
			int FileCount = 0;
			OpenStream();
			try
			{
				// The archive file is created before this check, so an empty source path still
				// yields an empty archive and a count of zero.
				if (ZipFolderName!= string.Empty)
					FileCount = _CompressFolder(ZipFolderName, recursive);
			}
			finally
			{
				CloseStream();
			}
			
			return FileCount;
		}

		private int _CompressFolder(string basePath, bool recursive)
		{
			int FileCount = 0;
			// A source that is a file becomes one entry, and the count is 1.
			if (File.Exists(basePath))
			{
				AddFile( basePath);
				return 1;
			}
			else
			{					
				string[] Files = Directory.GetFiles(basePath);
				foreach (string FileToZip in Files)
				{
					AddFile( FileToZip);
					FileCount += 1;
				}
				// Subfolders are visited only when recursive is set, and their counts are added to
				// this folder's.
				if (recursive) 
				{					
					Files = Directory.GetDirectories(basePath);
					foreach (string FileToZip in Files)
						FileCount += _CompressFolder( FileToZip, recursive);				
				}	
				return FileCount;
			}
		}

		private void AddFile(string fileName)
		{
			if( File.Exists( fileName ) )
				WriteZipEntry( fileName );
		}


		public void DeCompressFile()
		{
			UnZipFile( ZipFileName, ZipFolderName );
		}
		public void DeCompressFile( string TargetFolder)
		{
			UnZipFile( ZipFileName, TargetFolder );
		}

		private void UnZipFile(string ZipFileName, string TargetFolder)
		{
			// A missing archive returns without creating the target folder.
			if (! File.Exists(ZipFileName)) return;
			
			FileStream streamToUnzip = File.OpenRead(ZipFileName);
			ZipInputStream UnzipStream = new ZipInputStream(streamToUnzip);
			try
			{
				// The trailing separator keeps the prefix test below from matching a sibling
				// folder, so target out does not accept out2\x.
				string strTargetDir = Path.GetFullPath(TargetFolder + @"\");
				//Create the target folder if it doesn't exist
				if (!Directory.Exists(TargetFolder))
					Directory.CreateDirectory(TargetFolder);
				ZipEntry ZipEntry;

				while ((ZipEntry = UnzipStream.GetNextEntry()) != null)
				{
					//  an entry whose path leads out of the target folder is not extracted
					if (!Path.GetFullPath(TargetFolder + @"\" + ZipEntry.Name).StartsWith(strTargetDir, StringComparison.Ordinal))
						continue;
					string fileName;
					fileName = Path.GetFileName(ZipEntry.Name);
					string strNewDir;
					strNewDir = TargetFolder+ @"\" + Path.GetDirectoryName(ZipEntry.Name);
					if (!Directory.Exists(strNewDir))
						Directory.CreateDirectory(strNewDir);
					// Entries for directories have an empty file name, so only their folder is
					// created.
					if ( fileName != null && fileName != String.Empty )
					{
						//  create the output file stream and decompress the file to it
						FileStream streamWriter;

						streamWriter = File.Create(TargetFolder+ @"\" + ZipEntry.Name);

						int size = 2048; 
						byte[] data = new byte[2048]; 
						try
						{
							while (true) 
							{ 
								size = UnzipStream.Read(data, 0, data.Length);
								streamWriter.Write(data, 0, size); 
								if (size <= 0)
									break;
							}
						}
						finally
						{
							streamWriter.Close();
						}
					}
				}
			}
			finally
			{
				UnzipStream.Close();
			}

		}
	}
}
