// Stand-in for DeviceId.Windows, which is not served: OnWindows runs its action only on Windows,
// and AddWindowsDeviceId adds Windows' own device id (the SQM client's MachineId) as a component.
using System;
using DeviceId.Components;
using Microsoft.Win32;

namespace DeviceId
{
    public class WindowsDeviceIdBuilder
    {
        private readonly DeviceIdBuilder _baseBuilder;

        public WindowsDeviceIdBuilder(DeviceIdBuilder baseBuilder)
        {
            _baseBuilder = baseBuilder;
        }

        public WindowsDeviceIdBuilder AddWindowsDeviceId()
        {
            _baseBuilder.AddComponent("WindowsDeviceId", new DeviceIdComponent(() =>
                Registry.GetValue(@"HKEY_LOCAL_MACHINE\SOFTWARE\Microsoft\SQMClient", "MachineId", null) as string));
            return this;
        }
    }

    public static class WindowsDeviceIdBuilderExtensions
    {
        public static DeviceIdBuilder OnWindows(this DeviceIdBuilder builder, Action<WindowsDeviceIdBuilder> windowsBuilder)
        {
            if (Environment.OSVersion.Platform == PlatformID.Win32NT)
            {
                windowsBuilder(new WindowsDeviceIdBuilder(builder));
            }
            return builder;
        }
    }
}
