namespace Document.Chunks
{
    // Type IContentChunk.Process takes, not in the first commit; nothing calls a member of it.
    public class ChunkRequest { }
}
