/*
 * Declares a COM-visible resolver that returns primary and secondary IObjectSet values and looks
 * up an IResolvedValue by string or by IValueKey.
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
        IResolvedValue GetValue(String oid);
        IResolvedValue GetValue(IValueKey oid);
    }
}
