/*
 * Creates messages whose category is fixed to Wii; callers supply only the byte Id.
 */
using System;

namespace wclCommon
{
  public class wclWiiCategoryMessage : wclMessage
  {
    public wclWiiCategoryMessage(Byte Id) : base(Id, wclMessageCategories.Wii) { }
  }//wclWiiCategoryMessage
}//namespace wclCommon
