/*
 * Provides standalone desktop helpers: minimizing all windows through the Windows shell,
 * extracting a zip archive under a target folder, checking a file's signing certificate, starting
 * a program, and killing processes started from a given folder. The methods share no state.
 */
using System;
using System.IO;
using System.IO.Compression;
using System.Security.Cryptography.X509Certificates;
using System.Diagnostics;
using System.Windows.Forms;


namespace NorleTra.Updater.Machine.OperatingSystem
{
    public class Desktop
    {
        public static void Show(Form currentForm)
        {
            try
            {
                // Creates the shell COM object from its CLSID at run time. If that fails, the
                // given form is activated instead.
                Shell32.Shell shell = (Shell32.Shell)Activator.CreateInstance(Type.GetTypeFromCLSID(new Guid("13709620-C279-11CE-A49E-444553540000")));
                shell.MinimizeAll();
                shell = null;
            }
            catch (Exception ex)
            {
                if (currentForm != null)
                    currentForm.Activate();
            }
        }
        
        public static void ExtractZipFile(string zipPath, string extractPath)
        {
            using (var stream = new FileStream(zipPath, FileMode.Open))
            using (ZipArchive archive = new ZipArchive(stream, ZipArchiveMode.Read))
            {


                // A null or empty target means the current directory. The path is expanded to its
                // full form so the later prefix test compares like with like.
                string basePath = System.IO.Path.GetFullPath(string.IsNullOrEmpty(extractPath) ? "." : extractPath);
                // The trailing separator stops 'C:\out' from matching entries that resolve into
                // 'C:\outside'.
                if (!basePath.EndsWith(System.IO.Path.DirectorySeparatorChar.ToString(), StringComparison.Ordinal))
                    basePath += System.IO.Path.DirectorySeparatorChar;

                foreach (ZipArchiveEntry file in archive.Entries)
                {
                    string completeFileName = System.IO.Path.GetFullPath(System.IO.Path.Combine(basePath, file.FullName));

                    // An entry such as '../x.txt' resolves above basePath and stops extraction
                    // with an IOException. Entries written before it stay on disk.
                    if (!completeFileName.StartsWith(basePath, StringComparison.OrdinalIgnoreCase))
                        throw new IOException("Archive entry '" + file.FullName + "' would be extracted outside the destination directory.");

                    string directory = System.IO.Path.GetDirectoryName(completeFileName);

                    if (!Directory.Exists(directory))
                        Directory.CreateDirectory(directory);

                    // Entries with an empty Name are folders: their directory was created above
                    // and no file is written.
                    if (string.IsNullOrEmpty(file.Name))
                        continue;

                    // FileMode.Create overwrites any existing file with the same name.
                    using (FileStream fs = new FileStream(completeFileName, FileMode.Create))
                    using (Stream ss = file.Open())
                    {
                        ss.CopyTo(fs);
                    }
                }
            }
        }

        public static bool CheckSignature(string filePath)
        {
            try
            {
                // For a signed file this loads the signer's certificate. An unsigned or unreadable
                // file throws, and the catch below returns false.
                X509Certificate2 cert = new X509Certificate2(filePath);

                string subject = cert.Subject;

                // The subject check is a case-sensitive substring match on the certificate's
                // Subject.
                if (!subject.Contains("NorleTra Limited"))
                {
                    return false;
                }

                // The signer's certificate must chain to a root this machine trusts.
                using (X509Chain chain = new X509Chain())
                {
                    // Build returns false, rather than throwing, when the chain does not validate.
                    return chain.Build(cert);
                }
            }
            catch (Exception)
            {
                return false;
            }
        }

        /// <summary>
        /// UseShellExecute opens the file through the shell, and Process.Start returns without
        /// waiting for the program.
        /// </summary>
        public static void LaunchProgram(string programFilePath, string programFileName)
        {
            ProcessStartInfo startInfo = new ProcessStartInfo()
            {
                UseShellExecute = true,
                WorkingDirectory = programFilePath,
                FileName = System.IO.Path.Combine(programFilePath, programFileName),
            };
            Process.Start(startInfo);
        }
        
        /// <summary>
        /// Returns true when every process under ApplicationPath was killed or none was running
        /// there. The first process that cannot be killed stops the scan and returns false.
        /// </summary>
        public static bool CloseOpenFiles(string ApplicationPath)
        {

            foreach (Process proc in Process.GetProcesses())
            {
                // A process that has ended since the list was taken, or a system process, has no readable module: skip it.
                string fileName;
                try { fileName = proc.MainModule.FileName; } catch { continue; }
                try
                {

                    // The prefix test ignores case, so 'C:\App' matches 'c:\app\tool.exe'.
                    if (fileName.StartsWith(ApplicationPath, true, System.Globalization.CultureInfo.InvariantCulture))
                    {
                        // Kill does not wait for the process to exit, so its files may stay locked
                        // briefly after this method returns.
                        proc.Kill();
                    }
                }
                catch
                {
                    return false;
                }
            }
            return true;
        }
    }
}
