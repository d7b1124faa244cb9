namespace FramedControls
{
    using System.ComponentModel;
    using System.Windows.Forms;

    // A panel registered with the form's container, so it is disposed through it as well as
    // through the form's controls.
    public class CommandPanel : Panel
    {
        public CommandPanel(IContainer container)
        {
            container.Add(this);
        }
    }
}
