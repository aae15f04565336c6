using System;

namespace wclCommon
{
  /// <summary>
  /// The categories a message can carry; a category is a Byte, so callers may also use their own
  /// values (the GATT thread messages use 201).
  /// </summary>
  public static class wclMessageCategories
  {
    public const Byte System = 1;
    public const Byte Bluetooth = 2;
    public const Byte Connection = 3;
    public const Byte IrDA = 4;
    public const Byte Kinect = 5;
    public const Byte Serial = 6;
    public const Byte Usb = 7;
    public const Byte WiFi = 8;
    public const Byte Wii = 9;
  }//wclMessageCategories

  /// <summary>
  /// A message identified by its Id within its Category.
  /// </summary>
  public class wclMessage
  {
    protected readonly Byte FId;
    protected readonly Byte FCategory;

    public wclMessage(Byte Id, Byte Category)
    {
      FId = Id;
      FCategory = Category;
    }
  }//wclMessage

  /// <summary>
  /// Base class of the objects that run their own worker.
  /// </summary>
  public class wclThread
  {
  }//wclThread
}//namespace wclCommon
