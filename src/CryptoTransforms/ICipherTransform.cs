/*
 * Declares a cipher transform contract. Initialize takes a direction flag and a CryptoMode, and
 * size queries report block, input and output lengths. Data passes through the TransformBlock,
 * TransformFinalBlock and ProcessData overloads, with Reset alongside. ComVisible exposes the
 * interface to COM callers.
 */
using CryptoTransforms;

namespace CryptoTransforms
{
    [System.Runtime.InteropServices.ComVisible(true)]
    public interface ICipherTransform
    {

        string AlgorithmName { get; }

        void Initialize(bool forEncryption, CryptoMode mode);

        int GetBlockSize();

        int GetOutputSize(int inputLength);

        int GetInputSize(int outputLength);

        byte[] TransformBlock(byte input);

        /// <summary>
        /// Overloads that take an output array and offset return an int instead of allocating and
        /// returning a new byte array.
        /// </summary>
        int TransformBlock(byte input, byte[] output, int outputOffset);

        byte[] TransformFinalBlock(byte[] input);

        byte[] TransformFinalBlock(byte[] input, int inputOffset, int length);

        int TransformFinalBlock(byte[] input, byte[] output, int outputOffset);

        int TransformFinalBlock(byte[] input, int inputOffset, int length, byte[] output, int outputOffset);

        byte[] ProcessData();

        byte[] ProcessData(byte[] input);

        byte[] ProcessData(byte[] input, int inputOffset, int length);

        int ProcessData(byte[] output, int outputOffset);

        int ProcessData(byte[] input, byte[] output, int outputOffset);

        int ProcessData(byte[] input, int inputOffset, int length, byte[] output, int outputOffset);

        void Reset();
    }
}
