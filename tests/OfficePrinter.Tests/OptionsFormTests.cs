namespace OfficePrinter.Tests
{
    using System.Linq;
    using System.Windows.Forms;
    using OptionsDialogs;
    using Xunit;

    public class OptionsFormTests
    {
        // Opens the dialog as the main window's Option button does and closes it with OK, then Cancel.
        [Fact]
        public void OkAndCancelCloseTheDialogWithTheirResult()
        {
            Assert.Equal(DialogResult.OK, ShowAndClick(f => f.AcceptButton));
            Assert.Equal(DialogResult.Cancel, ShowAndClick(f => f.CancelButton));
        }

        private static DialogResult ShowAndClick(System.Func<Form, IButtonControl> button)
        {
            using (var f = new OptionsForm())
            {
                f.Shown += (s, e) =>
                {
                    Assert.Equal(4, f.Controls.OfType<TabControl>().Single().TabCount);
                    ((Button)button(f)).PerformClick();
                    if (f.DialogResult == DialogResult.None) f.Close();
                };
                return f.ShowDialog();
            }
        }
    }
}
