// Stand-in for the obfuscator's runtime string table (Resources2.StringTable), which is not in the
// first commit and whose encrypted data can't be had. A string id gives an opaque token made from
// the id, never the hidden text; a flag id gives the value under which the code at that call does
// its work, except the ids listed in AnswerFalse.
namespace Resources2
{
    using System;

    public static class StringTable
    {
        // Flag ids whose call does its work when the answer is false (see the comment at each call).
        private static readonly int[] AnswerFalse = { 2660 };

        public static string GetString(int id) { return "s" + id; }

        public static string Get(int id) { return GetString(id); }

        public static string Ih82F7DFFXO(int id) { return GetString(id); }

        private static bool Flag(int id) { return Array.IndexOf(AnswerFalse, id) < 0; }

        public static bool IsAvailable(int id) { return Flag(id); }

        public static bool Check(int id) { return Flag(id); }

        public static bool IsFlagSet(int id) { return Flag(id); }

        public static bool GetFlag(int id) { return Flag(id); }

        public static bool IsEnabled(int id) { return Flag(id); }

        public static bool gY62FreJWsP(int id) { return Flag(id); }
    }
}
