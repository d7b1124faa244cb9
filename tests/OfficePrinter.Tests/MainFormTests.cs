using System.Linq;
using System.Reflection;
using System.Windows.Forms;
using Xunit;

public class MainFormTests
{
    private static void Raise(Control control, string method, DragEventArgs e)
    {
        typeof(Control).GetMethod(method, BindingFlags.NonPublic | BindingFlags.Instance).Invoke(control, new object[] { e });
    }

    [Fact]
    public void MainFormOpensAndItsListTakesDroppedFiles()
    {
        using (var form = new FormsUi.MainForm())
        {
            form.Show();
            var list = form.Controls.OfType<ListView>().Single();
            Assert.Equal(8, list.Columns.Count);
            Assert.Equal(4, form.Controls.OfType<Panel>().SelectMany(p => p.Controls.OfType<TabControl>()).Single().TabCount);
            Assert.Single(form.Controls.OfType<StatusStrip>());
            Assert.Equal(11, form.Controls.OfType<ImageControls.ImageButton>().Count());

            var drop = new DragEventArgs(new DataObject(DataFormats.FileDrop, new[] { "/tmp/a.txt" }), 0, 0, 0, DragDropEffects.All, DragDropEffects.None);
            Raise(list, "OnDragEnter", drop);
            Assert.Equal(DragDropEffects.Copy, drop.Effect);
            Raise(list, "OnDragDrop", drop);
            Assert.Equal("/tmp/a.txt", list.Items.Cast<ListViewItem>().Single().Text);

            Assert.False(list.ContextMenuStrip.Items[0].Enabled);
            list.Items[0].Selected = true;
            Assert.True(list.ContextMenuStrip.Items[0].Enabled);
            form.Close();
        }
    }
}
