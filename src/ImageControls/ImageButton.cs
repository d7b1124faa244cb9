namespace ImageControls
{
    using System.Drawing;
    using System.Windows.Forms;

    // A button that takes its image and caption through SetButtonImage and SetButtonText.
    public class ImageButton : Button
    {
        public void SetButtonImage(Image image)
        {
            Image = image;
        }

        public void SetButtonText(string text)
        {
            Text = text;
        }
    }
}
