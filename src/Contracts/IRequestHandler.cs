/*
 * Defines a COM-exposed contract with one Handle method, taking a request context, a response
 * message and record items.
 */
using System.Runtime.InteropServices;

// ReSharper disable once CheckNamespace
namespace Contracts
{
    [ComVisible(true)]
    public interface IRequestHandler
    {
        void Handle(RequestContext context, ResponseMessage response,
            RecordItem[] items);
    }
}
