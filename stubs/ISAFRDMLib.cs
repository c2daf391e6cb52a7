// Stand-in for the remote desktop manager type library, which can't be had here: only the manager
// type that IPCHHelpCenterExternal.CreateObject_RemoteDesktopManager returns.
namespace ISAFRDMLib
{
    public interface SAFRemoteDesktopManager
    {
    }
}
