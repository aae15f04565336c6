/*
 * Creates messages whose category is fixed to Serial; callers supply only the byte Id.
 */
using System;

namespace wclCommon
{
  public class wclSerialCategoryMessage : wclMessage
  {
    public wclSerialCategoryMessage(Byte Id) : base(Id, wclMessageCategories.Serial) { }
  }//wclSerialCategoryMessage
}//namespace wclCommon
