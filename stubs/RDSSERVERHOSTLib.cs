// Stand-in for the remote desktop server host type library, which can't be had here: only the
// session type that IPCHHelpCenterExternal.CreateObject_RemoteDesktopSession returns.
namespace RDSSERVERHOSTLib
{
    public interface SAFRemoteDesktopSession
    {
    }
}
