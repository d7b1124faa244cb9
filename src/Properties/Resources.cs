namespace OfficePrinter.Properties
{
    using System.Drawing;

    // The program's images are not in the first commit: each accessor that the kept forms call
    // gives a blank 16x16 placeholder.
    public static class Resources
    {
        private static Image Blank() { return new Bitmap(16, 16); }

        public static Image AddFileImage() { return Blank(); }
        public static Image AddImage() { return Blank(); }
        public static Image AddMenuImage() { return Blank(); }
        public static Image ApplyImage() { return Blank(); }
        public static Image ArrowDownImage() { return Blank(); }
        public static Image BoxImage() { return Blank(); }
        public static Image Button1Image() { return Blank(); }
        public static Image ClearAllImage() { return Blank(); }
        public static Image ClearHeadImage() { return Blank(); }
        public static Image ClearImage() { return Blank(); }
        public static Image ClearMenuImage() { return Blank(); }
        public static Image ClearTailImage() { return Blank(); }
        public static Image ConvertImage() { return Blank(); }
        public static Image CropRotateImage() { return Blank(); }
        public static Image DeleteImage() { return Blank(); }
        public static Image ExecAudioImage() { return Blank(); }
        public static Image ExecImage() { return Blank(); }
        public static Image FileConvertImage() { return Blank(); }
        public static Image FileLevelImage() { return Blank(); }
        public static Image HelpImage() { return Blank(); }
        public static Image NewPrintImage() { return Blank(); }
        public static Image OpenImage() { return Blank(); }
        public static Image OptionImage() { return Blank(); }
        public static Image PagesImage() { return Blank(); }
        public static Image RemoveImage() { return Blank(); }
        public static Image RemoveMenuImage() { return Blank(); }
        public static Image ReplaceFilterImage() { return Blank(); }
        public static Image ReplaceStyleImage() { return Blank(); }
        public static Image ScanImage() { return Blank(); }
        public static Image SendImage() { return Blank(); }
        public static Image SetupImage() { return Blank(); }
        public static Image ShowItemImage() { return Blank(); }
        public static Image SplitImage() { return Blank(); }
        public static Image StopPauseImage() { return Blank(); }
        public static Image UpImage() { return Blank(); }
    }
}
