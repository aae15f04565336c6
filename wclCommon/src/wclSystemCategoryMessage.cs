/*
 * Creates messages whose category is fixed to System; callers supply only the byte Id.
 */
using System;

namespace wclCommon
{
  public class wclSystemCategoryMessage : wclMessage
  {
    public wclSystemCategoryMessage(Byte Id) : base(Id, wclMessageCategories.System) { }
  }//wclSystemCategoryMessage
}//namespace wclCommon
