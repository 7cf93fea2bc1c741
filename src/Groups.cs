/*
 * Eight static methods each build and return a new string array of WMI class names for one topic,
 * from hardware to utilities. Because every call allocates its own array, a caller can sort or
 * change the result without altering what the next call returns. The names keep the order in which
 * they are listed.
 */
namespace SystemInfo
{
    /// <summary>
    /// The WMI classes of each section of the WMI Browser, as the bare class names that its
    /// "select * from" query takes.
    /// </summary>
    public static class Groups
    {
        public static string[] GetHardwareInfoItems()
        {
            // Win32_Fan and Win32_Battery often have no instances on machines without such
            // hardware, so a query on them can return an empty result.
            return new string[] { "Win32_Processor", "Win32_BaseBoard", "Win32_BIOS", "Win32_Keyboard",
                "Win32_PointingDevice", "Win32_SoundDevice", "Win32_VideoController", "Win32_DesktopMonitor",
                "Win32_Printer", "Win32_USBController", "Win32_Fan", "Win32_Battery" };
        }

        public static string[] GetDataStorageItems()
        {
            return new string[] { "Win32_DiskDrive", "Win32_DiskPartition", "Win32_LogicalDisk", "Win32_Volume",
                "Win32_CDROMDrive", "Win32_MappedLogicalDisk" };
        }

        public static string[] GetMemoryItems()
        {
            return new string[] { "Win32_PhysicalMemory", "Win32_PhysicalMemoryArray", "Win32_CacheMemory",
                "Win32_MemoryDevice", "Win32_PageFileUsage", "Win32_PageFileSetting" };
        }

        public static string[] GetSystemInfoItems()
        {
            return new string[] { "Win32_OperatingSystem", "Win32_ComputerSystem", "Win32_ComputerSystemProduct",
                "Win32_BootConfiguration", "Win32_Environment", "Win32_StartupCommand", "Win32_Process",
                "Win32_Service" };
        }

        public static string[] GetNetworkItems()
        {
            return new string[] { "Win32_NetworkAdapter", "Win32_NetworkProtocol", "Win32_NetworkConnection",
                "Win32_NetworkClient", "Win32_Share" };
        }

        public static string[] GetUserAccountItems()
        {
            // Win32_UserAccount, Win32_Group and Win32_SystemAccount derive from Win32_Account, so
            // its query returns instances that the other three also list.
            return new string[] { "Win32_Account", "Win32_UserAccount", "Win32_Group", "Win32_SystemAccount",
                "Win32_NetworkLoginProfile", "Win32_Desktop" };
        }

        public static string[] GetDeveloperItems()
        {
            return new string[] { "Win32_COMApplication", "Win32_DCOMApplication", "Win32_ClassicCOMClass",
                "Win32_ProgIDSpecification" };
        }

        public static string[] GetUtilityItems()
        {
            // Win32_Registry normally yields a single instance describing the registry as a whole.
            return new string[] { "Win32_Registry", "Win32_SystemDriver", "Win32_ScheduledJob",
                "Win32_NTEventlogFile", "Win32_CodecFile" };
        }
    }
}
