/*
 * Creates messages whose category is fixed to Usb; callers supply only the byte Id.
 */
using System;

namespace wclCommon
{
  public class wclUsbCategoryMessage : wclMessage
  {
    public wclUsbCategoryMessage(Byte Id) : base(Id, wclMessageCategories.Usb) { }
  }//wclUsbCategoryMessage
}//namespace wclCommon
