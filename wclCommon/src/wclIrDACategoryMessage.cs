/*
 * Creates messages whose category is fixed to IrDA; callers supply only the byte Id.
 */
using System;

namespace wclCommon
{
  public class wclIrDACategoryMessage : wclMessage
  {
    public wclIrDACategoryMessage(Byte Id) : base(Id, wclMessageCategories.IrDA) { }
  }//wclIrDACategoryMessage
}//namespace wclCommon
