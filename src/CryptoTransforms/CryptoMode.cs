namespace CryptoTransforms
{
    // Mode ICipherTransform and IHashAlgorithm are initialised with, not in the first commit;
    // no caller names a value of it.
    public enum CryptoMode { }
}
