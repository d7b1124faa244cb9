/*
 * Defines a COM-visible contract for chunk objects: Process takes a ChunkRequest and returns a
 * flag, and Chunks holds child items untyped.
 */
using System;
using System.Runtime.InteropServices;

namespace Document.Chunks
{
    [ComVisible(true)]
    public interface IContentChunk
    {
        bool Process(ChunkRequest request);
        int Type { get; }
        bool IsContent();
        bool IsNestable();
        System.Collections.ArrayList Chunks { get; }
    }
}
