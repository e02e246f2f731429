/*
 * Removes an older updater install: Main takes the install folder from its only argument, stops
 * matching running processes, deletes known files and subfolders there, removes a desktop shortcut
 * and clears values under a machine-wide registry key. Progress goes to a log file appended beside
 * the executable, and errors go to the console. Each helper catches its own exceptions, so one
 * failed step does not stop the later ones. Main returns 0 on success or when the folder is
 * absent, and -1 when an exception reaches it.
 */
using System;
using System.Diagnostics;
using System.IO;
using System.Reflection;
using System.Threading.Tasks;
using Microsoft.Win32;

namespace Legacy_Home_Updater_Remover
{
    public static class LegacyHomeUpdaterRemover
    {
        public static int Main(string[] args)
        {
            // The true argument opens the log in append mode, so repeated runs add to one log
            // instead of replacing it.
            StreamWriter sw = new StreamWriter(GetLogFilename(), true);
            
            try
            {
                sw.WriteLine("Starting Legacy Home Updater removal");
                // Get the installation folder from the command line argument
                string installationFolder = GetInstallationFolder(args);
                sw.WriteLine("Path is: " + installationFolder);

                // Make sure the directory exists
                if (!Directory.Exists(installationFolder))
                {
                    Console.WriteLine("The legacy Home Updater is not installed on this computer.");
                    // A missing folder counts as success, and the finally block still closes the
                    // log on this early return.
                    return 0;
                }

                // Wait for 3 seconds
                Task.Delay(3000).Wait();

                // Kill the RallaTix process
                sw.WriteLine("Killing processes");
                // A running executable's file cannot be deleted on Windows, so processes are
                // stopped before any deletion.
                KillVelverenProcess();

                // Delete the files
                sw.WriteLine("Deleting files");
                // DeleteFile skips files that do not exist and only reports failures, so one
                // locked file does not block the rest.
                DeleteFile(Path.Combine(installationFolder, "RallaTix.exe"));
                DeleteFile(Path.Combine(installationFolder, "RallaTixUpdater.exe"));
                DeleteFile(Path.Combine(installationFolder, "RallaTix.ini"));
                DeleteFile(Path.Combine(installationFolder, "RallaTix.log"));

                // Delete the folders
                sw.WriteLine("Deleting folders");
                // Deletion is recursive, so each folder's contents go with it.
                DeleteFolder(Path.Combine(installationFolder, "fr"));
                DeleteFolder(Path.Combine(installationFolder, "RallaTixITProCache"));

                // Delete the desktop shortcut
                sw.WriteLine("Deleting shortcut");
                DeleteShortcut("RallaTix Updater.lnk");

                // Remove the relevant registry entries
                sw.WriteLine("Removing registry entries");
                RemoveRegistryEntries();
            }
            catch (Exception ex)
            {
                Console.WriteLine("An error occurred while deleting the legacy home updater files and folders: " + ex.Message);
                sw.WriteLine("Error: " + ex.Message);
                // Helpers handle their own errors, so this catches failures outside them, such as
                // the ArgumentException for a wrong argument count.
                return -1;
            } finally {
                sw.Close();
                sw.Dispose();
            }

            return 0;
        }

        private static string GetInstallationFolder(string[] args)
        {
            // Exactly one argument is required, so an unquoted path containing spaces arrives as
            // several arguments and is rejected.
            if (args is null || args.Length != 1)
            {
                throw new ArgumentException("The installation folder of the legacy home updater must be provided as an argument.");
            }

            return args[0];
        }

        private static string GetLogFilename()
        {
            // The log lands in the directory of the running assembly, not in the current working
            // directory.
            return Path.Combine(Path.GetDirectoryName(Assembly.GetExecutingAssembly().Location),
                            "LegacyHomeUpdaterRemover.log");
        }

        private static void KillVelverenProcess()
        {
            bool killedProcess = false;

            try
            {
                // There could be multiple processes with the same name, so loop through them
                foreach (var process in Process.GetProcessesByName("RallaTix"))
                {
                    // Each process has its own try block, so one that has already exited or denies
                    // access does not skip the others.
                    try
                    {
                        // Only a RallaTix process whose main window title contains this text is
                        // killed, and other instances keep running.
                        if (process.MainWindowTitle.Contains("RallaTix Updater"))
                        {
                            process.Kill();
                            killedProcess = true;
                        }
                    }
                    catch (Exception ex)
                    {
                        Console.WriteLine("An error occurred while killing the RallaTix process: " + ex.Message);
                    }
                }

                // Wait for 2 seconds after killing any processes
                if (killedProcess)
                {
                    // Process.Kill returns without waiting for exit, so this pause gives killed
                    // processes time to release their files.
                    Task.Delay(2000).Wait();
                }
            }
            catch (Exception ex)
            {
                Console.WriteLine("An error occurred while killing the RallaTix process: " + ex.Message);
            }
        }

        private static void DeleteFile(string filePath)
        {
            if (File.Exists(filePath))
            {
                try
                {
                    File.Delete(filePath);
                }
                catch (Exception ex)
                {
                    Console.WriteLine("An error occurred while deleting the file " + filePath + ": " + ex.Message);
                }
            }
        }

        private static void DeleteFolder(string folderPath)
        {
            if (Directory.Exists(folderPath))
            {
                try
                {
                    Directory.Delete(folderPath, true);
                }
                catch (Exception ex)
                {
                    Console.WriteLine("An error occurred while deleting the folder " + folderPath + ": " + ex.Message);
                }
            }
        }

        private static void DeleteShortcut(string shortcutFileName)
        {
            try
            {
                string shortcutPath = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Desktop), shortcutFileName);
                // DeleteFile already catches delete errors, so the outer catch covers resolving
                // the desktop path.
                DeleteFile(shortcutPath);
            }
            catch (Exception ex)
            {
                Console.WriteLine("An error occurred while deleting the shortcut " + shortcutFileName + ": " + ex.Message);
            }
        }

        private static void RemoveRegistryEntries()
        {
            try
            {
                // The default view follows the process's bitness, so a 32-bit build reads the
                // redirected WOW6432Node view on 64-bit Windows.
                using (RegistryKey localMachine = RegistryKey.OpenBaseKey(RegistryHive.LocalMachine, RegistryView.Default))
                {
                    // Write access is needed for the deletes below, and the result is null when
                    // the key does not exist.
                    using (RegistryKey subKey = localMachine.OpenSubKey(@"SOFTWARE\RallaTix", true))
                    {
                        if (subKey != null)
                        {
                            // Passing false makes a missing value or subkey a no-op. DeleteSubKey
                            // still throws if Options has child keys, and the catch below reports
                            // that.
                            subKey.DeleteValue("PATH", false);
                            subKey.DeleteSubKey("Options", false);
                        }
                    }
                }
            }
            catch (Exception ex)
            {
                Console.WriteLine("An error occurred while removing the registry entries: " + ex.Message);
            }
        }
    }
}
