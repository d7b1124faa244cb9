/*
 * Declares a COM-visible resolver that exposes primary and secondary IObjectSet values and returns
 * an IResolvedValue from either an IValueKey or a string, the string overload being marked
 * obsolete.
 */
using System;
using System.Runtime.InteropServices;
using Collections.Support;

namespace Security.Certificates
{
    [ComVisible(true)]
    public interface IObjectIdentifierResolver
    {
        IObjectSet GetPrimaryValue();
        IObjectSet GetSecondaryValue();
        [Obsolete("Use version taking a DerObjectIdentifier instead")]
        IResolvedValue GetValue(string oid);
        IResolvedValue GetValue(IValueKey oid);
    }
}
