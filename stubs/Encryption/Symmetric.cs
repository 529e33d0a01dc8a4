// Stand-in for the outside "Encryption" class library (Symmetric, Data), which no registry serves.
// Only ZalteVio's unused Decrypt function calls it; this gives the members it names so that it compiles.
// It holds no cipher and decodes nothing: Decrypt throws NotSupportedException.
using System;

namespace Encryption
{
    public class Symmetric
    {
        public enum Provider { TripleDES }

        private readonly Provider provider;

        public Symmetric(Provider provider, bool useDefaultInitializationVector)
        {
            this.provider = provider;
        }

        public Data Key { get; set; } = new Data();

        public Data Decrypt(Data encryptedData)
        {
            throw new NotSupportedException("The Encryption stand-in has no " + provider + " decoder.");
        }
    }

    public class Data
    {
        public string Text { get; set; }
        public string Hex { get; set; }
    }
}
