/*
 * Runs real processes on a Unix host to check Desktop.LaunchProgram and Desktop.CloseOpenFiles:
 * scripts and copies of system binaries are placed in a fresh temp folder and made executable,
 * then the tests watch what the started programs write or whether they exit.
 */
using NorleTra.Updater.Machine.OperatingSystem;
using System;
using System.Diagnostics;
using System.IO;
using System.Threading;
using Xunit;

public class ProgramTests
{
    static string NewFolder() => Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString())).FullName;

    /// <summary>
    /// Copies an existing file under a new name and marks it executable, waiting for chmod to
    /// finish so the file can be started at once.
    /// </summary>
    static string Executable(string folder, string name, string copyOf)
    {
        string path = Path.Combine(folder, name);
        File.Copy(copyOf, path);
        Process.Start("chmod", "+x \"" + path + "\"").WaitForExit();
        return path;
    }

    [Fact]
    public void AProgramIsLaunchedFromItsFolder()
    {
        string folder = NewFolder();
        File.WriteAllText(Path.Combine(folder, "source.sh"), "#!/bin/sh\npwd > started.txt\n");
        Executable(folder, "update.sh", Path.Combine(folder, "source.sh"));

        Desktop.LaunchProgram(folder, "update.sh");

        string marker = Path.Combine(folder, "started.txt");
        // Polls up to 100 times at 100 ms, about 10 seconds, because the script runs on its own;
        // it waits for non-empty content, not just the file, since the shell creates the file
        // before pwd writes to it.
        for (int i = 0; i < 100 && !(File.Exists(marker) && File.ReadAllText(marker).Length > 0); i++)
            Thread.Sleep(100);
        Assert.Equal(folder, File.ReadAllText(marker).Trim());
    }

    [Fact]
    public void OnlyTheProgramsRunningFromTheFolderAreClosed()
    {
        string folder = NewFolder();
        // Both processes run the same sleep binary, so only the folder of the executable tells
        // them apart.
        var inside = Process.Start(Executable(folder, "kiosk", "/bin/sleep"), "60");
        var outside = Process.Start("/bin/sleep", "60");
        try
        {
            Assert.True(Desktop.CloseOpenFiles(folder));

            Assert.True(inside.WaitForExit(5000));
            Assert.False(outside.HasExited);
        }
        finally
        {
            if (!inside.HasExited) inside.Kill();
            outside.Kill();
        }
    }

    // Processes that end while the list is read (here /bin/true, over and over) cannot be read: they are passed over.
    [Fact]
    public void ProgramsEndingDuringTheScanDoNotStopTheClosing()
    {
        string folder = NewFolder();
        string kiosk = Executable(folder, "kiosk", "/bin/sleep");
        bool churning = true;
        // Starts and waits for /bin/true in a loop on a second thread, so processes keep ending
        // while CloseOpenFiles reads the process list.
        var churn = new Thread(() => { while (churning) Process.Start("/bin/true").WaitForExit(); });
        churn.Start();
        try
        {
            for (int pass = 0; pass < 5; pass++)
            {
                var inside = Process.Start(kiosk, "60");
                // The short pause lets the copied sleep start before the folder is scanned.
                Thread.Sleep(50);

                Assert.True(Desktop.CloseOpenFiles(folder));
                Assert.True(inside.WaitForExit(5000));
            }
        }
        finally
        {
            churning = false;
            churn.Join();
        }
    }
}
