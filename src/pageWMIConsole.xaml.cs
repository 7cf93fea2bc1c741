/*
 * Runs WMIC commands through DOSPrompt and shows the returned text in the console box. Commands
 * are read from commands.txt beside the executable into a list box. From there one command runs on
 * double-click, or all of them run in list order and append their output. Typed or button commands
 * replace the console text instead. Most handlers catch exceptions and show their text in the
 * console.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Text;
using System.Diagnostics;
using System.Management;
using System.Windows;
using System.Windows.Controls;
using System.Windows.Input;
using System.Collections.Specialized;
using System.IO;

namespace SystemInfo
{
    /// <summary>
    /// Interaction logic for pageWMIConsole.xaml
    /// </summary>
    public partial class pageWMIConsole : Page
    {
        /// <summary>
        /// LoadCommands reads this file and btnEditCommands_Click opens it through the shell.
        /// </summary>
        private string _commandsFilePath = System.AppDomain.CurrentDomain.BaseDirectory + "\\commands.txt";
        /// <summary>
        /// Replaces the whole console text, so an error message shown this way is the only thing
        /// left visible.
        /// </summary>
        private void Write( string text)
        {
            txtConsole.Text = text;
        }

        /// <summary>
        /// Appends the text and a newline. keepText is never read; passing it only selects this
        /// overload, which lets batch runs build up output.
        /// </summary>
        private void Write( string text, bool keepText)
        {
            txtConsole.Text += text + Environment.NewLine;

        }

        private void btnSaveConsole_Click(object sender, RoutedEventArgs e)
        {
            // Saved in the user's Documents folder, which an ordinary user may write to.
            string filepath = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "system_info_console.txt");
            try
            {
                // WriteAllText overwrites any earlier save at this path. On failure the exception
                // text replaces the console contents.
                File.WriteAllText(filepath, txtConsole.Text);
            }
            catch (Exception ex)
            {
                Write(ex.ToString());
            }
        }

        public pageWMIConsole()
        {
            InitializeComponent();
        }


        private void LoadCommands()
        {
            try
            {
                // The list is replaced, so loading again after an edit shows the file as it is now.
                // A missing file shows its exception text in the console.
                string[] lst = System.IO.File.ReadAllLines(_commandsFilePath);
                // Clearing happens only after a successful read, so a failed read leaves the
                // previous list in place.
                lbCommands.Items.Clear();
                foreach (var item in lst)
                    lbCommands.Items.Add(item);
            }
            catch (Exception ex)
            {
                Write(ex.ToString());
            }
        }
        /// <summary>
        /// Removes every Environment.NewLine so a multi-line answer becomes one line, e.g.
        /// "Name\r\nCPU0\r\n" becomes "NameCPU0".
        /// </summary>
        private string FormatWMICResponse( string wmicResponse)
        {
            return wmicResponse.Replace(Environment.NewLine, "");
        }

        /// <summary>
        /// Puts the upper-cased command and a colon on their own line, e.g. "cpu get name" gives
        /// "CPU GET NAME:" followed by the flattened response.
        /// </summary>
        private string FormatWMICResponse(string command, string wmicResponse )
        {
            string head = command.ToUpper();
            return head+":"+Environment.NewLine+wmicResponse.Replace(Environment.NewLine, "");
        }

        #region Click_Events

        private void btnLoadCommands_Click(object sender, RoutedEventArgs e)
        {
            LoadCommands();         
        }

        private void btnApplyAllCommands_Click(object sender, RoutedEventArgs e)
        {
            try
            {
                // One DOSPrompt serves every listed command. An exception stops the remaining
                // commands, and the error text then replaces the output appended so far.
                DOSPrompt console = new DOSPrompt();
                for (int i = 0;i < lbCommands.Items.Count ;i++ )
                {
                    string cmd = lbCommands.Items[i].ToString();
                    Write(FormatWMICResponse(console.RunWMIC(cmd)), true);
                }
            }
            catch (Exception ex)
            {
                 Write(ex.ToString());
            }
        }
        private void lbCommands_MouseDoubleClick(object sender, System.Windows.Input.MouseButtonEventArgs e)
        {
            try
            {
                DOSPrompt console = new DOSPrompt();
                // With nothing selected SelectedItem is null; the resulting exception is caught
                // and its text replaces the console.
                Write(FormatWMICResponse(console.RunWMIC(lbCommands.SelectedItem.ToString())), true);
            }
            catch (Exception ex)
            {
                Write(ex.ToString());
            }

        }

        private void btnEditCommands_Click(object sender, RoutedEventArgs e)
        {
            try
            {
                // Starting a file path goes through the shell, which opens it in the application
                // associated with its extension. The list is not reloaded afterwards, so edits
                // show only after Load is pressed again.
                Process.Start(_commandsFilePath);
            }
            catch (Exception ex)
            {
                Write(ex.ToString());
            }
        }

        private void btnClearConsole_Click(object sender, RoutedEventArgs e)
        {
            txtConsole.Clear();
        }

        private void btnSendWMICommand_Click(object sender, RoutedEventArgs e)
        {
            // The clicked button's caption is the command. It is echoed into txtCommand, and the
            // headed result replaces the console.
            DOSPrompt console = new DOSPrompt();
            txtCommand.Text = (sender as Button).Content.ToString();
            txtConsole.Text = FormatWMICResponse(txtCommand.Text, console.RunWMIC(txtCommand.Text));
        }

        private void btnOpenWMIC_Click(object sender, RoutedEventArgs e)
        {
            try
            {
                // Launches the interactive wmic program separately; its output never reaches this
                // page.
                Process.Start("wmic");
            }
            catch (Exception ex)
            {
                txtConsole.Text = ex.ToString();
            }
        }

        /// <summary>
        /// Shared by the command buttons and the Enter key. The input box is cleared only when the
        /// run succeeds.
        /// </summary>
        private void SendWMICommand(string command)
        {
            try
            {
                DOSPrompt console = new DOSPrompt();
                txtConsole.Text = FormatWMICResponse(console.RunWMIC(command));
                txtCommand.Clear();
            }
            catch (Exception ex)
            {
                Write(ex.ToString());
            }
        }

        private void btnSendCommand_Click(object sender, RoutedEventArgs e)
        {
            SendWMICommand((sender as Button).Content.ToString());
        }

        private void txtSendCommand_PreviewKeyDown(object sender, System.Windows.Input.KeyEventArgs e)
        {
            // PreviewKeyDown sees Enter before the TextBox itself handles the key.
            if (e.Key == Key.Enter)
            {
                SendWMICommand(txtCommand.Text);
            }
        }
        #endregion


        

        /// <summary>
        /// Lists every property of each Win32_Processor instance as "name: value", one instance
        /// after another; a null value prints as an empty string.
        /// </summary>
        private void ListSystemInfo()
        {
            ManagementClass items = new ManagementClass("Win32_Processor"); 
            // Get all instances of the Management Class 
            ManagementObjectCollection instances = items.GetInstances(); 
            // Get all properties in the Management Classs 
            PropertyDataCollection properties = items.Properties; 
            // A list, not a dictionary: every instance repeats the same property names.
            List<KeyValuePair<string, object>> headers = new List<KeyValuePair<string, object>>(); 
            foreach (ManagementBaseObject inst in instances) 
            { 
                // Property names come from the class definition, so every instance is listed with
                // the same names in the same order.
                foreach (PropertyData property in properties) 
                { 
                    headers.Add(new KeyValuePair<string, object>(property.Name, inst.Properties[property.Name].Value)); 
                } 
            } 
 
            StringBuilder builder = new StringBuilder(); 
 
            foreach (KeyValuePair<string, object> header in headers) 
            { 
                // Lines are separated by "\n" rather than Environment.NewLine; the TextBox still
                // breaks lines on it.
                builder.Append(string.Format("{0}: {1} \n", header.Key, header.Value)); 
            } 
 
            txtConsole.Text = builder.ToString(); 
        }

        /// <summary>
        /// Copies each displayed line of the box. GetLineText keeps any trailing line break, and
        /// LineCount is -1 before layout, which gives an empty collection.
        /// </summary>
        private StringCollection GetLinesCollectionFromTextBox(TextBox textBox)
        {
            StringCollection items= new StringCollection();

            int numLines = textBox.LineCount;
            for (int i = 0; i < numLines; i++)
                items.Add(textBox.GetLineText(i));

            return items;
        }  
    }
}
