// Stand-in of the third-party Bluetooth library: only the types and members that BLE.vb calls.
// Not the library itself. Its radio "sees" one Bluetooth LE device named "~STAND-IN" whose UART
// characteristic is a byte pipe to the device stand-in: a TCP connection to host:port taken from
// the environment variable WCL_STANDIN_BLE (e.g. WCL_STANDIN_BLE=127.0.0.1:7001). Without that
// variable the radio finds no device.
using System;
using System.Net.Sockets;
using System.Threading;
using wclCommunication;

namespace wclBluetooth
{
  public enum wclBluetoothApi { baMicrosoft, baBlueSoleil }
  public enum wclBluetoothDiscoverKind { dkLowEnergy }
  public enum wclBluetoothDeviceType { dtLowEnergy }
  public enum wclGattOperationFlag { goReadFromDevice }
  public enum wclGattProtectionLevel { plNone }

  public delegate void wclBluetoothEvent(object Sender, wclBluetoothRadio Radio);
  public delegate void wclBluetoothDeviceEvent(object Sender, wclBluetoothRadio Radio, long Address);
  public delegate void wclBluetoothResultEvent(object Sender, wclBluetoothRadio Radio, int Error);
  public delegate void wclClientConnectionConnectEvent(object Sender, int Error);
  public delegate void wclClientConnectionDisconnectEvent(object Sender, int Reason);

  internal static class StandIn
  {
    /// <summary>
    /// Apart from 0 for success, these codes are local to this stub and do not match the library's
    /// error constants.
    /// </summary>
    public const int Ok = 0;
    public const int ErrDeviceNotFound = 1;
    public const int ErrNotConnected = 2;
    public const int ErrConnect = 3;
    public const int ErrIo = 4;
    public const int ErrNotSupported = 5;

    public const long Address = 0x00A050000001;
    public const string Name = "~STAND-IN";
    // The device's GATT table: one service holding the UART characteristic.
    public static readonly Guid ServiceUuid = new Guid("2ab70e92-9274-4f7c-92b2-ea3adb40f59e");
    public static readonly Guid CharacteristicUuid = new Guid("1f59bc24-0198-4943-b0c2-64625a1a8f78");

    /// <summary>host:port of the device stand-in, or null when none is configured.</summary>
    public static string Pipe { get { return Environment.GetEnvironmentVariable("WCL_STANDIN_BLE"); } }
  }

  public class wclGattUuid
  {
    public Guid LongUuid { get; internal set; }
  }

  public class wclGattService
  {
    public wclGattUuid Uuid { get; internal set; }
  }

  public class wclGattCharacteristic
  {
    public wclGattUuid Uuid { get; internal set; }
  }

  public class wclBluetoothManager
  {
    private wclBluetoothRadio FRadio;

    public event wclBluetoothEvent OnDiscoveringStarted;
    public event wclBluetoothDeviceEvent OnDeviceFound;
    public event wclBluetoothResultEvent OnDiscoveringCompleted;

    /// <summary>
    /// Open always yields exactly one radio, reported as available and using the Microsoft API,
    /// whatever adapters the machine has.
    /// </summary>
    public int Open()
    {
      FRadio = new wclBluetoothRadio(this);
      return StandIn.Ok;
    }

    public int Close()
    {
      FRadio = null;
      return StandIn.Ok;
    }

    public int Count { get { return FRadio == null ? 0 : 1; } }

    public wclBluetoothRadio this[int Index]
    {
      get
      {
        if (FRadio == null || Index != 0) throw new ArgumentOutOfRangeException("Index");
        return FRadio;
      }
    }

    // Discovery results are posted to the caller's synchronization context (the UI thread in the
    // program), so they arrive after Discover has returned.
    internal void Discover(wclBluetoothRadio Radio)
    {
      SynchronizationContext Context = SynchronizationContext.Current ?? new SynchronizationContext();
      bool Found = StandIn.Pipe != null;
      Context.Post(delegate
      {
        if (OnDiscoveringStarted != null) OnDiscoveringStarted(this, Radio);
        if (Found && OnDeviceFound != null) OnDeviceFound(this, Radio, StandIn.Address);
        if (OnDiscoveringCompleted != null) OnDiscoveringCompleted(this, Radio, StandIn.Ok);
      }, null);
    }
  }

  public class wclBluetoothRadio
  {
    private readonly wclBluetoothManager FManager;

    internal wclBluetoothRadio(wclBluetoothManager Manager)
    {
      FManager = Manager;
    }

    public bool Available { get { return true; } }

    public wclBluetoothApi Api { get { return wclBluetoothApi.baMicrosoft; } }

    /// <summary>
    /// Timeout and Kind are ignored: the results arrive as soon as the posted callback runs, not
    /// after the discovery timeout.
    /// </summary>
    public int Discover(byte Timeout, wclBluetoothDiscoverKind Kind)
    {
      FManager.Discover(this);
      return StandIn.Ok;
    }

    public int GetRemoteDeviceType(long Address, out wclBluetoothDeviceType DevType)
    {
      DevType = wclBluetoothDeviceType.dtLowEnergy;
      return Address == StandIn.Address ? StandIn.Ok : StandIn.ErrDeviceNotFound;
    }

    public int GetRemoteName(long Address, out string DevName)
    {
      DevName = Address == StandIn.Address ? StandIn.Name : "";
      return Address == StandIn.Address ? StandIn.Ok : StandIn.ErrDeviceNotFound;
    }

    // The stand-in has no signal strength to report.
    public int GetRemoteRssi(long Address, out sbyte Rssi)
    {
      Rssi = 0;
      return StandIn.ErrNotSupported;
    }
  }

  public class wclGattClient
  {
    private TcpClient FPipe;
    private readonly wclGattCharacteristic FUart = new wclGattCharacteristic
    { Uuid = new wclGattUuid { LongUuid = StandIn.CharacteristicUuid } };

    public event wclClientConnectionConnectEvent OnConnect;
    public event wclClientConnectionDisconnectEvent OnDisconnect;

    public long Address { get; set; }

    public wclClientState State
    {
      get { return FPipe == null ? wclClientState.csDisconnected : wclClientState.csConnected; }
    }

    /// <summary>
    /// OnConnect is raised before Connect returns, on the calling thread, while the library reports
    /// the result of a connection later through that event.
    /// </summary>
    public int Connect(wclBluetoothRadio Radio)
    {
      if (FPipe != null) return StandIn.ErrConnect;
      int Result = StandIn.ErrDeviceNotFound;
      string Pipe = StandIn.Pipe;
      if (Address == StandIn.Address && Pipe != null)
      {
        int Colon = Pipe.LastIndexOf(':');
        try
        {
          TcpClient Tcp = new TcpClient();
          Tcp.Connect(Pipe.Substring(0, Colon), int.Parse(Pipe.Substring(Colon + 1)));
          Tcp.NoDelay = true;
          FPipe = Tcp;
          Result = StandIn.Ok;
        }
        catch (Exception)
        {
          Result = StandIn.ErrConnect;
        }
      }
      if (OnConnect != null) OnConnect(this, Result);
      return Result;
    }

    public int Disconnect()
    {
      return Drop(StandIn.Ok);
    }

    private int Drop(int Reason)
    {
      TcpClient Pipe = Interlocked.Exchange(ref FPipe, null);
      if (Pipe == null) return StandIn.ErrNotConnected;
      Pipe.Close();
      if (OnDisconnect != null) OnDisconnect(this, Reason);
      return StandIn.Ok;
    }

    public int ReadServices(wclGattOperationFlag OperationFlag, out wclGattService[] Services)
    {
      Services = null;
      if (FPipe == null) return StandIn.ErrNotConnected;
      Services = new wclGattService[] { new wclGattService { Uuid = new wclGattUuid { LongUuid = StandIn.ServiceUuid } } };
      return StandIn.Ok;
    }

    public int ReadCharacteristics(wclGattService Service, wclGattOperationFlag OperationFlag,
      out wclGattCharacteristic[] Characteristics)
    {
      Characteristics = null;
      if (FPipe == null) return StandIn.ErrNotConnected;
      if (Service == null || Service.Uuid.LongUuid != StandIn.ServiceUuid) return StandIn.ErrDeviceNotFound;
      Characteristics = new wclGattCharacteristic[] { FUart };
      return StandIn.Ok;
    }

    // The value read is what the device has sent since the last read, at most 512 bytes; when it
    // has sent nothing the value is a single zero byte.
    public int ReadCharacteristicValue(wclGattCharacteristic Characteristic, wclGattOperationFlag OperationFlag,
      out byte[] Value, wclGattProtectionLevel Protection)
    {
      Value = null;
      TcpClient Pipe = FPipe;
      if (Pipe == null) return StandIn.ErrNotConnected;
      if (Characteristic != FUart) return StandIn.ErrDeviceNotFound;
      try
      {
        Socket Sock = Pipe.Client;
        if (Sock.Available == 0)
        {
          // A readable socket with nothing to read has been closed by the device.
          if (Sock.Poll(0, SelectMode.SelectRead) && Sock.Available == 0)
          {
            Drop(StandIn.ErrIo);
            return StandIn.ErrIo;
          }
          Value = new byte[] { 0 };
          return StandIn.Ok;
        }
        byte[] Buffer = new byte[Math.Min(Sock.Available, 512)];
        Array.Resize(ref Buffer, Sock.Receive(Buffer));
        Value = Buffer;
        return StandIn.Ok;
      }
      catch (Exception)
      {
        Drop(StandIn.ErrIo);
        return StandIn.ErrIo;
      }
    }

    /// <summary>
    /// Protection is ignored here and in ReadCharacteristicValue, and no GATT write is made: the
    /// bytes go straight into the TCP pipe.
    /// </summary>
    public int WriteCharacteristicValue(wclGattCharacteristic Characteristic, byte[] Value,
      wclGattProtectionLevel Protection)
    {
      TcpClient Pipe = FPipe;
      if (Pipe == null) return StandIn.ErrNotConnected;
      if (Characteristic != FUart) return StandIn.ErrDeviceNotFound;
      try
      {
        Pipe.Client.Send(Value);
        return StandIn.Ok;
      }
      catch (Exception)
      {
        Drop(StandIn.ErrIo);
        return StandIn.ErrIo;
      }
    }
  }
}
