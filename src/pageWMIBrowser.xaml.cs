using System;
using System.Collections.Generic;
using System.Linq;
using System.Management;
using System.Windows;
using System.Windows.Controls;
using System.Windows.Data;
using System.Windows.Documents;
using System.Windows.Input;

namespace SystemInfo
{
    /// <summary>
    /// Interaction logic for pageWMIBrowser.xaml
    /// </summary>
    public partial class pageWMIBrowser : Page
    {
        public pageWMIBrowser()
        {
            InitializeComponent();
        }

        /// <summary>
        /// Formats the value of a ManagementObject property as a string
        /// </summary>
        /// <param name="property"></param>
        /// <returns>string</returns>
        private string GetPropertyValue(PropertyData property)
        {
            // Write a loop only for the array properties present in the class
            // NOTE : more foreach loops might be required depending upon the
            // class being queried
            string[] propertyValues;
            string allValues;
            switch (property.Value.GetType().ToString())
            {
                case "System.String[]": // Array of strings
                    propertyValues = (string[])property.Value;
                    allValues = string.Empty;
                    foreach (string propertyValue in propertyValues)
                        allValues += propertyValue + " ";

                    return allValues;
                case "System.UInt16[]": // Array of integers   
                    ushort[] ushortProps = (ushort[])property.Value;
                    string allUshortValues = string.Empty;
                    foreach (ushort usProp in ushortProps)
                        allUshortValues += usProp.ToString() + " ";

                    return allUshortValues;
                default:
                    return property.Value.ToString();
            }
        }
        /// <summary>
        /// Inserts system information into ListView control
        /// </summary>
        /// <param name="Key">WMI Group key used to fetch information.
        /// for example "Win32_OperatingSystem"
        /// </param>
        /// <param name="lst">ListView control</param>
        /// 
        private void InsertInfo(string Key, ref ListView lst, bool DontInsertNull)
        {
            // Cleared first so that an empty result or an exception leaves no rows from the
            // previously selected key.
            lsvInfo.ItemsSource = null;
            // The key is inserted directly into the WQL text, so it must be a bare class name such
            // as "Win32_OperatingSystem".
            ManagementObjectSearcher mngntObjSearcher = new ManagementObjectSearcher("select * from " + Key);

            try
            {
                // mngntObjSearcher gets all information from Key group
                // this loop will iterate trough all properties of Key group

                List<SystemData> dataList = new List<SystemData>();

                // Query errors such as an unknown class surface while enumerating here and are
                // reported by the catch below, not thrown to the caller.
                using (ManagementObjectCollection mngntObjs = mngntObjSearcher.Get())
                foreach (ManagementObject mngntObj in mngntObjs)
                using (mngntObj)
                {
                    // iterating trough property collection
                    // "Properties" property of ManagementObject represents
                    // collection of all properties of ManagementObject object
                    if (mngntObj.Properties.Count > 0)
                    {
                        foreach (PropertyData propData in mngntObj.Properties)
                        {
                            //Insert item into ListView control with appropriate values
                            SystemData data = new SystemData();
                            // Every row of one instance gets that instance's Name, which becomes
                            // its group header; an instance without a Name is headed by its path.
                            data.GroupName = Convert.ToString(mngntObj.Properties.Cast<PropertyData>()
                                .FirstOrDefault(p => p.Name == "Name")?.Value ?? mngntObj.Path.RelativePath);

                            // A value whose text is empty is treated the same as a null value.
                            if (propData.Value != null && propData.Value.ToString() != "")
                            {

                                data.Key = propData.Name;
                                data.Value = GetPropertyValue(propData);
                            }
                            else
                            {
                                // When this flag is false, the property is still listed, with only
                                // the placeholder key and no value. The only caller passes false.
                                if (!DontInsertNull)
                                    data.Key = "No Information available";
                                else
                                    continue;
                            }
                            dataList.Add(data);
                        }
                    }
                    else
                    {
                        // An instance with no properties ends the whole call before ItemsSource is
                        // set, so the list stays empty even if earlier instances had rows.
                        Write("No Information Available");
                        return;
                    }
                }
                lsvInfo.ItemsSource = dataList;


                // dataList is new on each call, so its default view has no group descriptions yet
                // and GroupName grouping is added exactly once.
                CollectionView view = (CollectionView)CollectionViewSource.GetDefaultView(lsvInfo.ItemsSource);
                PropertyGroupDescription groupDescription = new PropertyGroupDescription("GroupName");
                view.GroupDescriptions.Add(groupDescription);
            }
            catch (Exception ex)
            {
                Write(ex.ToString());
            }
            finally
            {
                mngntObjSearcher.Dispose();
            }
        }

        private void Write(string v)
        {
             System.Windows.MessageBox.Show(v);
        }

        private void RemoveNullValue(ref System.Windows.Documents.List lst)
        {

        }

        private void LoadItemsToListbox(string[] items)
        {
            // cbSections has SelectedIndex 0 in XAML, so its SelectionChanged event can fire
            // during InitializeComponent before lbOptions exists.
            if (lbOptions != null)
            {
                lbOptions.Items.Clear();
                for (int i = 0; i < items.Length; i++)
                {
                    // Trimmed because the text is used as the class name in the query.
                    lbOptions.Items.Add(items[i].Trim());
                }
            }
        }

        #region lsvCategoriesOption_SelectedIndexChanged

        private void cbSections_SelectionChanged(object sender, System.Windows.Controls.SelectionChangedEventArgs e)
        {
            // These indices must follow the ComboBoxItem order in the XAML.
            switch (cbSections.SelectedIndex)
            {
                case 0: //Basic Hardware Information
                    LoadItemsToListbox(SystemInfo.Groups.GetHardwareInfoItems());
                    break;
                case 1: //Data Storage Information
                    LoadItemsToListbox(SystemInfo.Groups.GetDataStorageItems());
                    break;
                case 2: //Memory Information
                    LoadItemsToListbox(SystemInfo.Groups.GetMemoryItems());
                    break;
                case 3: //System Information
                    LoadItemsToListbox(SystemInfo.Groups.GetSystemInfoItems());
                    break;
                case 4:  //Network Information
                    LoadItemsToListbox(SystemInfo.Groups.GetNetworkItems());
                    break;
                case 5:  // User Account Information
                    LoadItemsToListbox(SystemInfo.Groups.GetUserAccountItems());
                    break;
                case 6: //Developer Information
                    LoadItemsToListbox(SystemInfo.Groups.GetDeveloperItems());
                    break;
                case 7: //Utility
                    LoadItemsToListbox(SystemInfo.Groups.GetUtilityItems());
                    break;
            }
        }
        #endregion

        private void lbOptions_SelectedIndexChanged(object sender, EventArgs e)
        {

        }

        private void btnTest_Click(object sender, System.Windows.RoutedEventArgs e)
        {

        }

        private void lbOptions_SelectionChanged(object sender, System.Windows.Controls.SelectionChangedEventArgs e)
        {
            // Clearing the items when the section changes raises this event with no selection.
            if (lbOptions.SelectedValue == null)
                return;

            try
            {
                InsertInfo(lbOptions.SelectedValue.ToString(), ref lsvInfo, false);
            }
            catch (Exception ex)
            {
                System.Windows.MessageBox.Show(ex.ToString());
            }
        }


    }
}
