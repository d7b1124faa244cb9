namespace Contracts
{
    // Types IRequestHandler.Handle takes, not in the first commit; nothing calls a member of them.
    public class RequestContext { }
    public class ResponseMessage { }
    public class RecordItem { }
}
