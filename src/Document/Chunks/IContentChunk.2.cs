/*
 * A COM-visible contract for chunks that report their kind, process a ChunkRequest and expose
 * child chunks in an untyped ArrayList.
 */
namespace Document.Chunks
{
    using FJYHYejz4FnA0Mud6xO;
    using System;
    using System.Collections;
    using System.Runtime.InteropServices;

    [ComVisible(true)]
    public interface IContentChunk
    {
        bool IsContent();
        bool IsNestable();
        bool Process(ChunkRequest request);

        ArrayList Chunks { get; }

        int Type { get; }
    }
}
