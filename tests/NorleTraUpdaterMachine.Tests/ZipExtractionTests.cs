/*
 * Checks Desktop.ExtractZipFile against archives built on the fly in a fresh temp folder: entries
 * with folder parts are recreated under the target, and an entry whose path climbs out of the
 * target makes the call throw IOException without anything being written outside.
 */
using NorleTra.Updater.Machine.OperatingSystem;
using System;
using System.IO;
using System.IO.Compression;
using Xunit;

public class ZipExtractionTests
{
    /// <summary>
    /// Each entry holds "content of" followed by its own name, so a test can tell which entry ended
    /// up in which file.
    /// </summary>
    static string Zip(string folder, params string[] entries)
    {
        string zipPath = Path.Combine(folder, "update.zip");
        using (var archive = ZipFile.Open(zipPath, ZipArchiveMode.Create))
            foreach (var entry in entries)
                using (var writer = new StreamWriter(archive.CreateEntry(entry).Open()))
                    writer.Write("content of " + entry);
        return zipPath;
    }

    [Fact]
    public void EntriesAreExtractedWithTheirFolders()
    {
        string folder = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString())).FullName;
        string target = Path.Combine(folder, "out");

        // The forward slash in "app/run.txt" has to become a real subfolder under the target for
        // the first assertion to find the file.
        Desktop.ExtractZipFile(Zip(folder, "app/run.txt", "readme.txt"), target);

        Assert.Equal("content of app/run.txt", File.ReadAllText(Path.Combine(target, "app", "run.txt")));
        Assert.True(File.Exists(Path.Combine(target, "readme.txt")));
    }

    [Fact]
    public void AnEntryThatWouldLeaveTheFolderIsRefused()
    {
        string folder = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString())).FullName;

        Assert.Throws<IOException>(() => Desktop.ExtractZipFile(Zip(folder, "../escaped.txt"), Path.Combine(folder, "out")));
        // The escaped file would land in the temp folder itself, one level above out; its absence
        // shows the entry was refused before being written.
        Assert.False(File.Exists(Path.Combine(folder, "escaped.txt")));
    }
}
