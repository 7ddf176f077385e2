/*
 * Finds an installed copy of the application, shows its version and date next to those of the
 * version embedded in this updater, and on request backs up the installed executable and library
 * and then overwrites them with the embedded bytes. The constructor fills the new-version labels
 * and then starts the search. The search checks two fixed folders and falls back to a folder
 * picker. Any successful path ends in setExistingVersionInfo, which also enables the update
 * button. _installationPath is the shared state; once set it ends in a backslash, because every
 * file path is built by plain string concatenation.
 */
using System;
using System.Diagnostics;
using System.IO;
using System.Windows;
using System.Windows.Controls;
using CriminalComplaint_Updater.Properties;

namespace CriminalComplaint_Updater
{
    /// <summary>
    /// Interaction logic for MainWindow.xaml
    /// </summary>
    public partial class MainWindow : Window
    {
        const string EXE_NAME = "CriminalComplaint.exe";
        const string DLL_NAME = "LongFormComplaintLibrary.dll";
        const string NEW_VERSION = "2.2.0.0";
        const string NEW_VERSION_BUILD_DATE = "6/12/2019";
        /// <summary>
        /// An empty value means no installation has been found; setExistingVersionInfo and the exit
        /// check both test Length &gt; 0 for this.
        /// </summary>
        private string _installationPath = "";

        public MainWindow()
        {
            InitializeComponent();
            lblNewVersion.Content = NEW_VERSION;
            lblNewDate.Content = NEW_VERSION_BUILD_DATE;
            checkForInstallationFolder();
        }

        private void checkForInstallationFolder()
        {
            string path = "C:\\Program Files (x86)\\LandaLor\\CriminalComplaint\\";
            if (Directory.Exists(path) && File.Exists(path+ EXE_NAME))
            {
                _installationPath = path;
            }
            // This folder is checked second, so if both folders hold the executable, this path
            // replaces the first one.
            path = "C:\\Program Files\\LandaLor\\CriminalComplaint\\";
            if (Directory.Exists(path) && File.Exists(path + EXE_NAME))
            {
                _installationPath = path;
            }
            if (_installationPath.Length > 0)
            {
                MessageBox.Show("Found CriminalComplaint installation folder here:\n\n"+ _installationPath, "Installation Path Found",
                    MessageBoxButton.OK, MessageBoxImage.Information);
                setExistingVersionInfo();
            }
            else
                browseForInstallFolder();
        }

        private void browseForInstallFolder()
        {
            System.Windows.Forms.FolderBrowserDialog dlg = new System.Windows.Forms.FolderBrowserDialog();
            dlg.Description = "CriminalComplaint installation folder not found. Please select the correct path now";
            dlg.RootFolder = Environment.SpecialFolder.MyComputer;
            dlg.ShowNewFolderButton = false;
            if (dlg.ShowDialog() == System.Windows.Forms.DialogResult.OK)
            {
                if (Directory.Exists(dlg.SelectedPath) && File.Exists(Path.Combine(dlg.SelectedPath, EXE_NAME)))
                {
                    // Path.Combine is used only for the check; the stored path gets a backslash
                    // appended so later concatenation with the file names works.
                    _installationPath = dlg.SelectedPath + "\\";
                }
                else
                    System.Windows.MessageBox.Show("That does not appear to be a valid path to the CriminalComplaint installation\n\n"+
                        "If you are certain that you chose the correct path, please contact Jordan Miller @ 555-0100 for support",
                        "Invalid Installation Path", MessageBoxButton.OK, MessageBoxImage.Exclamation);
            }
            // This is also reached after a cancelled dialog or an invalid choice. A path found
            // earlier, for example before the browse button was clicked, is kept and refreshed,
            // and the process exits only when no path was ever found.
            if (_installationPath.Length > 0)
                setExistingVersionInfo();
            else
            {
                System.Windows.MessageBox.Show("Unable to locate the CriminalComplaint installation folder!\n\n"+
                    "This utility will now exit.","Criminal Complaint not found", MessageBoxButton.OK, MessageBoxImage.Exclamation);
                Environment.Exit(0);
            }
        }

        private void btnInstallPathBrowse_Click(object sender, RoutedEventArgs e)
        {
            browseForInstallFolder();
        }

        private void setExistingVersionInfo()
        {
            if (_installationPath.Length > 0)
            {
                FileVersionInfo fvi = FileVersionInfo.GetVersionInfo(_installationPath +EXE_NAME);
                lblExistingVersion.Content = fvi.ProductVersion;
                // The embedded build date is shown when the versions match; otherwise the
                // executable's file creation time is used.
                if(fvi.ProductVersion == NEW_VERSION)
                {
                    lblExistingDate.Content = NEW_VERSION_BUILD_DATE;
                }
                else
                {
                    DateTime dt = File.GetCreationTime(_installationPath + EXE_NAME);
                    // The month is unpadded, the day is two digits and the year is four digits.
                    lblExistingDate.Content = string.Format("{0:M/dd/yyyy}", dt);
                }
                // The update button is enabled here, once a path has been found.
                btnPerformUpdate.IsEnabled = true;
                txtInstallationPath.Text = _installationPath;
            }
        }

        private void performUpdate(object sender, EventArgs e)
        {
            try
            {
                // Any earlier backup of the same files is overwritten. Both copies finish before
                // any write, so a failed copy leaves the installed files untouched.
                string backupPath = _installationPath + "Backup\\";
                Directory.CreateDirectory(backupPath);
                File.Copy(_installationPath + EXE_NAME, backupPath + EXE_NAME, true);
                File.Copy(_installationPath + DLL_NAME, backupPath + DLL_NAME, true);
                // If this write succeeds and the next one throws, the catch reports the error with
                // only the executable replaced; the backups remain.
                File.WriteAllBytes(_installationPath + EXE_NAME, Properties.Resources.CriminalComplaint);
                File.WriteAllBytes(_installationPath + DLL_NAME, Properties.Resources.LongFormComplaintLibrary);
                System.Windows.MessageBox.Show("CriminalComplaint updated to version "+ NEW_VERSION +" successfully!", "Success",
                    MessageBoxButton.OK, MessageBoxImage.Information);
                // Re-reading the version info refreshes the existing-version labels to match the
                // files just written.
                setExistingVersionInfo();
            }
            catch (Exception x)
            {
                // Any exception is shown with its full type name and message and is not rethrown,
                // so the window stays open.
                System.Windows.MessageBox.Show(x.GetType().FullName + " thrown while attempting to update CriminalComplaint:\n\n"+ 
                    x.Message, "Error",MessageBoxButton.OK, MessageBoxImage.Error);
            }
        }
    }
}
