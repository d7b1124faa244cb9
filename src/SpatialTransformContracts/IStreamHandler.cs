/*
 * Stream contract extending IStreamBase. It has segment operations that take and return a
 * BufferSegment, int-based seek, read and write counts, and capability checks.
 */
namespace SpatialTransformContracts
{
    using System.Runtime.InteropServices;

    [ComVisible(true)]
    public interface IStreamHandler : IStreamBase
    {
        BufferSegment ReadSegment(BufferSegment segment);

        BufferSegment WriteSegment(BufferSegment segment);

        BufferSegment FlushSegment(BufferSegment segment);

        int SeekOffset(int offset);

        int ReadCount(int count);

        int WriteCount(int count);

        bool CanSeek();

        bool CanTimeout();
    }
}
