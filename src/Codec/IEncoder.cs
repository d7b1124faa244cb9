/*
 * Declares a COM-visible contract that writes a byte range, a segment or a string to a
 * caller-supplied stream, returning an int.
 */
using System.Runtime.InteropServices;

namespace Codec
{
    [ComVisible(true)]
    public interface IEncoder
    {
        int Encode(byte[] buffer, int offset, int count, System.IO.Stream output);
        int EncodeSegment(byte[] buffer, int offset, int count, System.IO.Stream output);
        int EncodeString(string text, System.IO.Stream output);
    }
}
