/*
 * Creates messages whose category is fixed to WiFi; callers supply only the byte Id.
 */
using System;

namespace wclCommon
{
  public class wclWiFiCategoryMessage : wclMessage
  {
    public wclWiFiCategoryMessage(Byte Id) : base(Id, wclMessageCategories.WiFi) { }
  }//wclWiFiCategoryMessage
}//namespace wclCommon
