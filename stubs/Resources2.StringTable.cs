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
        // 32132-32248: ExcelEventSink removes that skip the removal when set (17 of them); 32680-32784:
        // WordApplicationEventSink removes that return at once when set (14); 32328, 32336, 32352:
        // EventSink removes that return at once when set.
        private static readonly int[] AnswerFalse =
        {
            2660,
            32132, 32136, 32140, 32148, 32160, 32176, 32184, 32192, 32208, 32212, 32220, 32224, 32232,
            32236, 32240, 32244, 32248,
            32680, 32692, 32696, 32704, 32708, 32712, 32720, 32724, 32732, 32736, 32752, 32760, 32776,
            32784,
            32328, 32336, 32352,
        };

        public static string GetString(int id) { return "s" + id; }

        public static string Get(int id) { return GetString(id); }

        private static bool Flag(int id) { return Array.IndexOf(AnswerFalse, id) < 0; }

        public static bool IsAvailable(int id) { return Flag(id); }

        public static bool Check(int id) { return Flag(id); }

        public static bool IsFlagSet(int id) { return Flag(id); }

        public static bool GetFlag(int id) { return Flag(id); }

        public static bool IsEnabled(int id) { return Flag(id); }
    }
}
