// Stand-in for the outside gListviewControl library (gListView), which no registry serves. Written from Scheduler2's
// designer settings, with only the members it uses: a ListView that, when owner-drawn, paints its rows in the
// alternating colours ColorRowA/ColorRowB (ColorRows), and that lets its rows be reordered by dragging them, showing
// a drop bar in DropBarColor where they will land, scrolling while the pointer is near the top or bottom edge
// (AutoScroll) and showing gCurrCursor during the drag when gCursorVisible is set.
using System;
using System.Drawing;
using System.Windows.Forms;

namespace gListviewControl
{
    public class gListView : ListView
    {
        public enum eAutoScroll { Vertical }

        private int dropIndex = -1;

        public eAutoScroll AutoScroll { get; set; } = eAutoScroll.Vertical;
        public Color ColorRowA { get; set; } = Color.White;
        public Color ColorRowB { get; set; } = Color.WhiteSmoke;
        public bool ColorRows { get; set; }
        public Color DropBarColor { get; set; } = Color.Red;
        public Cursor gCurrCursor { get; set; }
        public bool gCursorVisible { get; set; }
        // True: rows are drawn in the list's own font; False: in each item's font.
        public bool MatchFont { get; set; }

        protected override void OnDrawColumnHeader(DrawListViewColumnHeaderEventArgs e)
        {
            e.DrawDefault = true;
            base.OnDrawColumnHeader(e);
        }

        protected override void OnDrawItem(DrawListViewItemEventArgs e)
        {
            if (View != View.Details) e.DrawDefault = true;
            base.OnDrawItem(e);
        }

        protected override void OnDrawSubItem(DrawListViewSubItemEventArgs e)
        {
            bool selected = e.Item.Selected && (Focused || !HideSelection);
            Color back = selected ? SystemColors.Highlight
                : ColorRows ? (e.ItemIndex % 2 == 0 ? ColorRowA : ColorRowB) : e.Item.BackColor;
            using (var brush = new SolidBrush(back)) e.Graphics.FillRectangle(brush, e.Bounds);
            TextFormatFlags flags = TextFormatFlags.VerticalCenter | TextFormatFlags.EndEllipsis | TextFormatFlags.SingleLine;
            HorizontalAlignment align = e.Header != null ? e.Header.TextAlign : HorizontalAlignment.Left;
            if (align == HorizontalAlignment.Center) flags |= TextFormatFlags.HorizontalCenter;
            else if (align == HorizontalAlignment.Right) flags |= TextFormatFlags.Right;
            TextRenderer.DrawText(e.Graphics, e.SubItem.Text, MatchFont ? Font : e.Item.Font, e.Bounds,
                selected ? SystemColors.HighlightText : e.Item.ForeColor, flags);
            if (dropIndex == e.ItemIndex || (dropIndex == Items.Count && e.ItemIndex == Items.Count - 1))
                using (var bar = new SolidBrush(DropBarColor))
                    e.Graphics.FillRectangle(bar, e.Bounds.Left, dropIndex == e.ItemIndex ? e.Bounds.Top : e.Bounds.Bottom - 2, e.Bounds.Width, 2);
            base.OnDrawSubItem(e);
        }

        protected override void OnItemDrag(ItemDragEventArgs e)
        {
            base.OnItemDrag(e);
            if (AllowDrop && e.Button == MouseButtons.Left && e.Item is ListViewItem)
                DoDragDrop(e.Item, DragDropEffects.Move);
        }

        protected override void OnGiveFeedback(GiveFeedbackEventArgs e)
        {
            base.OnGiveFeedback(e);
            if (gCursorVisible && gCurrCursor != null)
            {
                e.UseDefaultCursors = false;
                Cursor.Current = gCurrCursor;
            }
        }

        private ListViewItem DraggedItem(DragEventArgs e)
        {
            var item = e.Data.GetData(typeof(ListViewItem)) as ListViewItem;
            return item != null && item.ListView == this ? item : null;
        }

        protected override void OnDragOver(DragEventArgs e)
        {
            base.OnDragOver(e);
            if (DraggedItem(e) == null) return;
            e.Effect = DragDropEffects.Move;
            Point p = PointToClient(new Point(e.X, e.Y));
            ListViewItem over = GetItemAt(Math.Min(Math.Max(p.X, 0), Math.Max(ClientSize.Width - 1, 0)), p.Y);
            int index = over == null ? Items.Count : p.Y > over.Bounds.Top + over.Bounds.Height / 2 ? over.Index + 1 : over.Index;
            if (over != null && AutoScroll == eAutoScroll.Vertical)
            {
                int edge = over.Bounds.Height;
                if (p.Y < edge && over.Index > 0) Items[over.Index - 1].EnsureVisible();
                else if (p.Y > ClientSize.Height - edge && over.Index < Items.Count - 1) Items[over.Index + 1].EnsureVisible();
            }
            if (index != dropIndex) { dropIndex = index; Invalidate(); }
        }

        protected override void OnDragLeave(EventArgs e)
        {
            dropIndex = -1;
            Invalidate();
            base.OnDragLeave(e);
        }

        protected override void OnDragDrop(DragEventArgs e)
        {
            ListViewItem item = DraggedItem(e);
            if (item != null && dropIndex >= 0)
            {
                int index = dropIndex > item.Index ? dropIndex - 1 : dropIndex;
                Items.Remove(item);
                Items.Insert(Math.Min(index, Items.Count), item);
                item.Selected = true;
            }
            dropIndex = -1;
            Invalidate();
            base.OnDragDrop(e);
        }
    }
}
