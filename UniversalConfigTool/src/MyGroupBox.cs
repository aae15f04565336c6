/*
 * A WinForms group box that draws its own frame in a settable colour, black by default, with the
 * caption set into the top edge. OnPaint draws the border first, then covers a strip behind the
 * caption and draws the text there.
 */
using System;

namespace UniversalConfigTool
{
    public class MyGroupBox : System.Windows.Forms.GroupBox
    {
        System.Drawing.Color BColor;
        public MyGroupBox()
        {
            BColor = System.Drawing.Color.Black;
        }
        public System.Drawing.Color BorderColor
        {
            get { return BColor; }
            set { BColor = value; }
        }

        protected override void OnPaint(System.Windows.Forms.PaintEventArgs e)
        {
            System.Drawing.Rectangle tBounds;
            System.Drawing.Rectangle txtBounds;


            System.Drawing.Size txtSize = System.Windows.Forms.TextRenderer.MeasureText(Text, this.Font);
            tBounds = this.ClientRectangle;
            // Moving the top down by half the caption height puts the top border line through the
            // middle of the text. For example, 16-pixel text moves Y from 0 to 8, and the next
            // line shrinks the height by 8.
            tBounds.Y = (int)Math.Round((double)(tBounds.Y + ((double)txtSize.Height / 2.0)));
            tBounds.Height = (int)Math.Round((double)((double)tBounds.Height - ((double)txtSize.Height / 2.0)));
            System.Windows.Forms.ControlPaint.DrawBorder(e.Graphics, tBounds, BorderColor, System.Windows.Forms.ButtonBorderStyle.Solid);
            txtBounds = this.ClientRectangle;
            txtBounds.X = txtBounds.X + 6;
            txtBounds.Width = txtSize.Width;
            txtBounds.Height = txtSize.Height;
            // Filling the caption rectangle with BackColor erases the border line under the text,
            // so the caption, 6 pixels in, appears to break the frame.
            e.Graphics.FillRectangle(new System.Drawing.SolidBrush(this.BackColor), txtBounds);
            e.Graphics.DrawString(Text, this.Font, new System.Drawing.SolidBrush(this.ForeColor), txtBounds);

        }
    }
}
