/*
 * Builds a string by copying a static byte table into a fresh array and decoding it with an
 * encoding whose name is read from a string table.
 */
using System.Text;
using System.Windows.Forms;

namespace FormsUi
{
    public partial class MainForm : Form
    {
        private static readonly byte[] HomePageBytes =
        {
            104, 0, 116, 0, 116, 0, 112, 0, 58, 0,
            47, 0, 47, 0, 119, 0, 119, 0, 119, 0,
            46, 0, 118, 0, 101, 0, 110, 0, 100, 0,
            111, 0, 114, 0, 46, 0, 101, 0, 120, 0,
            97, 0, 109, 0, 112, 0, 108, 0, 101, 0,
            47, 0
        };

        public static string GetDecodedText()
        {
            byte[] value = null;
            // The copy buffer is allocated only when this flag is not set.
            if (!Resources2.StringTable.IsFlagSet(2660))
            {
                value = new byte[HomePageBytes.Length];
            }
            HomePageBytes.CopyTo(value, 0);
            // The encoding is looked up by the name stored at index 0 of the string table.
            return Encoding.GetEncoding(Resources2.StringTable.GetString(0)).GetString(value);
        }
    }
}
