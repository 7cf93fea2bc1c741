/*
 * Runs the systeminfo command when the page loads and shows its output in a text box; the save
 * button then writes whatever that box holds to a text file in the user's Documents folder.
 */
using System;
using System.IO;
using System.Windows;
using System.Windows.Controls;

namespace SystemInfo
{
    /// <summary>
    /// Interaction logic for pageSaveSystemInfo.xaml
    /// </summary>
    public partial class pageSaveSystemInfo : Page
    {
        public pageSaveSystemInfo()
        {
            InitializeComponent();
        }

        /// <summary>
        /// Shows what Windows' systeminfo command prints; this blocks until the command ends.
        /// </summary>
        private void pageSaveSystemInfo_Loaded(object sender, RoutedEventArgs e)
        {
            DOSPrompt.CMDAutomate("systeminfo", txtSystemInfo);
        }

        private void btnSaveSystemInfo_Click(object sender, RoutedEventArgs e)
        {
            string filepath = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "system_info.txt");
            try
            {
                // WriteAllText replaces any earlier system_info.txt.
                File.WriteAllText(filepath, txtSystemInfo.Text);
            }
            catch (Exception ex)
            {
                // The error replaces the output, so pressing save again would write this message
                // instead.
                txtSystemInfo.Text = ex.ToString();
            }
        }
    }
}
