/*
 * Creates messages whose category is fixed to Connection; callers supply only the byte Id.
 */
using System;

namespace wclCommon
{
  public class wclConnectionCategoryMessage : wclMessage
  {
    public wclConnectionCategoryMessage(Byte Id) : base(Id, wclMessageCategories.Connection) { }
  }//wclConnectionCategoryMessage 
}//namespace wclCommon
