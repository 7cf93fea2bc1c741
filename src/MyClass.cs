/*
 * SystemData carries one row of system information: a group label, a key and its value.
 */
using System.Management;
using System.Windows;

namespace SystemInfo
{
    class SystemData
    {
        public string GroupName { get; set; }
        public string Key { get; set; }
        public string Value { get; set; }
    }

    class SystemInformation
    {
    }
}
