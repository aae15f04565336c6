// Stand-in of the third-party Bluetooth library: the client state of its communication namespace,
// as far as BLE.vb uses it. Not the library itself.
namespace wclCommunication
{
  public enum wclClientState
  {
    csDisconnected,
    csConnected
  }
}
