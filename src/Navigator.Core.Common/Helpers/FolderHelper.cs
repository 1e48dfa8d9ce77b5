/*
 * Builds the paths the client uses. Local folders sit under a per-user application data directory,
 * and server folders sit under a root read from a text file in that directory. Each property
 * recomputes its path on every read and creates nothing; only CreateDirectory, ClearDirectory and
 * SetServerRootFolder touch the file system. The root file is read on every server path lookup, so
 * SetServerRootFolder takes effect at once.
 */
using System;
using System.IO;

namespace Navigator.Core.Common.Helpers
{
    public static class FolderHelper
    {
        public static string AppDataDirectory
        {
            get
            {
                // Lives under the current user's local application data folder, which is
                // AppData\Local on Windows.
                return Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "DmsNavigator");
            }
        }

        public static string IniFileLocation
        {
            get
            {
                return Path.Combine(AppDataDirectory, "Serverlocation.ini");
            }
        }

        public static string UpdaterIniFileLocation
        {
            get
            {
                return Path.Combine(AppDataDirectory, "Updater.ini");
            }
        }

        public static string TempImageDirectory
        {
            get
            {
                return Path.Combine(AppDataDirectory, "Images");
            }
        }

        public static string TempFormsDirectory
        {
            get
            {
                return Path.Combine(AppDataDirectory, "Forms");
            }
        }

        public static string TempScannerDirectory
        {
            get
            {
                return Path.Combine(AppDataDirectory, "Scanner");
            }
        }

        public static string TempDocsDirectory
        {
            get
            {
                return Path.Combine(AppDataDirectory, "Other");
            }
        }

        public static string TempLogDirectory
        {
            get
            {
                return Path.Combine(AppDataDirectory, "Logs");
            }
        }

        public static string TempViewersDirectory
        {
            get
            {
                return Path.Combine(AppDataDirectory, "Viewer");
            }
        }

        public static string TempEbayDirectory
        {
            get
            {
                return Path.Combine(AppDataDirectory, "Ebay");
            }
        }

        public static string ServerFormsDirectory
        {
            get
            {
                // Every server path reads the root file, so each one throws if that file is
                // missing.
                return Path.Combine(ServerRootFolder(), "forms");
            }
        }

        public static string ServerWebsDirectory
        {
            get
            {
                return Path.Combine(ServerRootFolder(), "webs");
            }
        }

        public static string ServerIncomingDirectory
        {
            get
            {
                return Path.Combine(ServerRootFolder(), "incoming");
            }
        }

        public static string ServerEbayDirectory
        {
            get
            {
                // Nested under the incoming folder, not directly under the root.
                return Path.Combine(ServerIncomingDirectory, "ebay");
            }
        }

        public static string ServerImagesDirectory
        {
            get
            {
                // The hard-coded backslashes keep these sub-paths in Windows form on any platform.
                return Path.Combine(ServerRootFolder(), "webs\\images");
            }
        }

        public static string ServerLettersDirectory
        {
            get
            {
                return Path.Combine(ServerRootFolder(), "letters");
            }
        }

        public static string ServerSignaturesDirectory
        {
            get
            {
                return Path.Combine(ServerRootFolder(), "qm\\DMS\\SIGNATURES");
            }
        }

        public static void CreateDirectory(string path)
        {
            if (!Directory.Exists(path))
            {
                Directory.CreateDirectory(path);
            }
        }

        public static bool DirectoryExist(string path)
        {
            return Directory.Exists(path);
        }

        public static string CombinedPath(string path, string folderOrFileName)
        {
            return Path.Combine(path, folderOrFileName);
        }

        public static void ClearDirectory(string directoryPath)
        {
            try
            {
                if (Directory.Exists(directoryPath))
                {
                    // Only files at the top level are deleted; subfolders and their contents stay.
                    var allFilecollection = Directory.GetFiles(directoryPath);
                    foreach (var fileToDelete in allFilecollection)
                    {
                        // The first failed delete, such as a locked file, is swallowed and stops
                        // the remaining deletes.
                        File.Delete(fileToDelete);
                    }
                }
            }
            catch
            {
            }
        }

        public static string ServerRootFolder()
        {
            // A missing file throws FileNotFoundException. Only an exactly empty file falls back
            // to the default root, so whitespace or a trailing newline stays part of the path.
            string text = File.ReadAllText(Path.Combine(AppDataDirectory, "serverrootpath.txt"));
            if (text == "")
            {
                text = "d:\\dms";
            }
            return text;
        }

        public static void SetServerRootFolder(string foldername)
        {
            // Overwrites the root file, and throws if the application data directory does not
            // exist yet.
            File.WriteAllText(Path.Combine(AppDataDirectory, "serverrootpath.txt"), foldername);
        }
    }
}
