namespace RefInterop
{
    // Types IPdfReferenceHolder returns, not in the first commit; nothing calls a member of them.
    public class ReferenceObject { }
    public class EnumBase { }
}
