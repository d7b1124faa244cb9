/*
 * Contract for an incremental hash fed single bytes or array ranges. FinalizeHash writes into a
 * caller's array at an offset and returns an int.
 */
namespace HashAlgorithmContracts
{
    using CryptoTransforms;
    using System.Runtime.InteropServices;

    [ComVisible(true)]
    public interface IHashAlgorithm
    {
        void Initialize(CryptoMode mode);

        string AlgorithmName { get; }

        int GetHashSize();

        void Update(byte input);

        void UpdateBlock(byte[] input, int offset, int length);

        int FinalizeHash(byte[] output, int offset);

        void Reset();
    }
}
