namespace Security.Certificates
{
    // Types IObjectIdentifierResolver.GetValue takes and returns, not in the first commit;
    // nothing calls a member of them.
    public interface IResolvedValue { }
    public interface IValueKey { }
}
