// The Windows Script Host shell objects that CreateProfileShortcuts makes the profile shortcuts with
// (COM, Windows only: elsewhere the shell class is not registered and the job stops there).
namespace Accounts
{
    using System.Runtime.InteropServices;

    [ComImport, Guid("F935DC21-1CF0-11D0-ADB9-00C04FD58A0B"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    internal interface IWshShell
    {
        object CreateShortcut(string PathLink);
    }
}

namespace App.Dialogs.LiveMail
{
    using System.Runtime.InteropServices;

    [ComImport, Guid("F935DC23-1CF0-11D0-ADB9-00C04FD58A0B"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    internal interface IWshShortcut
    {
        string Arguments { get; set; }
        string Description { get; set; }
        string IconLocation { get; set; }
        string TargetPath { get; set; }
        string WorkingDirectory { get; set; }
        void Save();
    }
}

namespace App.Settings
{
    using System.Runtime.InteropServices;

    [ComImport, Guid("F935DC23-1CF0-11D0-ADB9-00C04FD58A0B"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    internal interface WshShortcutInstance
    {
    }
}
