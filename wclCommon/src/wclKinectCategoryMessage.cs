/*
 * Creates messages whose category is fixed to Kinect; callers supply only the byte Id.
 */
using System;

namespace wclCommon
{
  public class wclKinectCategoryMessage : wclMessage
  {
    public wclKinectCategoryMessage(Byte Id) : base(Id, wclMessageCategories.Kinect) { }
  }//wclKinectCategoryMessage
}//namespace wclCommon
