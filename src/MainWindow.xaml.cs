/*
 * Hosts a frame that each toolbar button fills with a newly constructed page: the system-info
 * saver, the WMI console or the WMI browser.
 */
using System.Windows;
using System.Windows.Controls;

namespace SystemInfo
{
    /// <summary>
    /// Interaction logic for winMain.xaml
    /// </summary>
    public partial class MainWindow : Window
    {
        public MainWindow()
        {
            InitializeComponent();
        }

        private void winMain_Loaded(object sender, RoutedEventArgs e)
        {
        }


        private void btnOpenSaveSystemInfo_Click(object sender, RoutedEventArgs e)
        {
            // Building a fresh page on every click means text or selections from an earlier visit
            // are not carried over, because the earlier instance is not reused.
            pageSaveSystemInfo pageSaveSystemInfo = new pageSaveSystemInfo();
            mainFrame.Navigate(pageSaveSystemInfo);
        }

        private void btnOpenWMIConsole_Click(object sender, RoutedEventArgs e)
        {
            pageWMIConsole pageWMIConsole = new pageWMIConsole();
            mainFrame.Navigate(pageWMIConsole);
        }


        private void btnOpenWMIBrowser_Click(object sender, RoutedEventArgs e)
        {
            pageWMIBrowser pageWMIBrowser = new pageWMIBrowser();
            mainFrame.Navigate(pageWMIBrowser);
        }
    }
}
