namespace SpatialTransformContracts
{
    // Base and segment type of IStreamHandler, not in the first commit; nothing calls a member of
    // them.
    public interface IStreamBase { }
    public class BufferSegment { }
}
