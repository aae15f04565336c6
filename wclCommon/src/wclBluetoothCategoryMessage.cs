/*
 * Creates messages whose category is fixed to Bluetooth; callers supply only the byte Id.
 */
using System;

namespace wclCommon
{
  public class wclBluetoothCategoryMessage : wclMessage
  {
    public wclBluetoothCategoryMessage(Byte Id) : base(Id, wclMessageCategories.Bluetooth) { }
  }//wclBluetoothCategoryMessage
}//namespace wclCommon
