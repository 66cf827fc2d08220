// Stand-in for the .NET 5 members that CsLicense calls and net48 lacks: ImportSubjectPublicKeyInfo,
// and SignData/VerifyData with a DSASignatureFormat. net48 signs in the fixed-field form (r then s,
// each the size of the curve's field); these convert between that and the DER SEQUENCE of two
// INTEGERs (RFC 3279).
using System.Collections.Generic;

namespace System.Security.Cryptography
{
    public enum DSASignatureFormat
    {
        IeeeP1363FixedFieldConcatenation,
        Rfc3279DerSequence,
    }

    public static class ECDsaNet5Members
    {
        private const byte Integer = 0x02, BitString = 0x03, ObjectIdentifier = 0x06, Sequence = 0x30;

        // SubjectPublicKeyInfo ::= SEQUENCE { SEQUENCE { OID id-ecPublicKey, OID namedCurve },
        //                                     BIT STRING (0 unused bits, 0x04 X Y) }
        public static void ImportSubjectPublicKeyInfo(this ECDsa key, byte[] source, out int bytesRead)
        {
            int end = 0;
            byte[] info = ReadTlv(source, ref end, Sequence);
            int position = 0;
            byte[] algorithm = ReadTlv(info, ref position, Sequence);
            byte[] publicKey = ReadTlv(info, ref position, BitString);
            position = 0;
            // The first OID, which names the key's algorithm, is read and then dropped without any
            // check, whereas .NET 5's ImportSubjectPublicKeyInfo rejects a key whose algorithm is
            // not id-ecPublicKey.
            ReadTlv(algorithm, ref position, ObjectIdentifier);
            // Only a named curve given as an OID is accepted here; explicit curve parameters,
            // which would be a SEQUENCE in this place, make ReadTlv throw, whereas .NET 5 imports
            // those too.
            string curve = DecodeOid(ReadTlv(algorithm, ref position, ObjectIdentifier));
            if (publicKey.Length < 2 || publicKey[0] != 0 || publicKey[1] != 0x04)
                throw new CryptographicException("Only uncompressed EC public keys can be imported.");
            int size = (publicKey.Length - 2) / 2;
            var parameters = new ECParameters
            {
                Curve = ECCurve.CreateFromValue(curve),
                Q = new ECPoint { X = Slice(publicKey, 2, size), Y = Slice(publicKey, 2 + size, size) },
            };
            key.ImportParameters(parameters);
            bytesRead = end;
        }

        public static byte[] SignData(this ECDsa key, byte[] data, HashAlgorithmName hashAlgorithm, DSASignatureFormat signatureFormat)
        {
            byte[] signature = key.SignData(data, hashAlgorithm);
            return signatureFormat == DSASignatureFormat.Rfc3279DerSequence ? ToDer(signature) : signature;
        }

        public static bool VerifyData(this ECDsa key, byte[] data, byte[] signature, HashAlgorithmName hashAlgorithm, DSASignatureFormat signatureFormat)
        {
            if (signatureFormat == DSASignatureFormat.Rfc3279DerSequence)
            {
                try
                {
                    signature = FromDer(signature, (key.KeySize + 7) / 8);
                }
                catch (CryptographicException)
                {
                    return false;
                }
            }
            return key.VerifyData(data, signature, hashAlgorithm);
        }

        private static byte[] ToDer(byte[] fixedField)
        {
            int half = fixedField.Length / 2;
            var body = new List<byte>();
            body.AddRange(Tlv(Integer, DerInteger(Slice(fixedField, 0, half))));
            body.AddRange(Tlv(Integer, DerInteger(Slice(fixedField, half, half))));
            return Tlv(Sequence, body.ToArray());
        }

        private static byte[] FromDer(byte[] der, int fieldSize)
        {
            int end = 0;
            byte[] body = ReadTlv(der, ref end, Sequence);
            if (end != der.Length) throw new CryptographicException("Trailing bytes after the signature.");
            int position = 0;
            byte[] result = new byte[2 * fieldSize];
            for (int part = 0; part < 2; part++)
            {
                byte[] value = ReadTlv(body, ref position, Integer);
                int skip = 0;
                while (skip < value.Length - 1 && value[skip] == 0) skip++;
                int length = value.Length - skip;
                if (length > fieldSize) throw new CryptographicException("Signature value too long for the key.");
                Array.Copy(value, skip, result, (part + 1) * fieldSize - length, length);
            }
            if (position != body.Length) throw new CryptographicException("Trailing bytes in the signature.");
            return result;
        }

        // An unsigned big-endian value as a DER INTEGER's content: no leading zeros, and one zero
        // byte in front when the high bit is set, so that it stays positive.
        private static byte[] DerInteger(byte[] value)
        {
            int skip = 0;
            while (skip < value.Length - 1 && value[skip] == 0) skip++;
            var content = new List<byte>();
            if ((value[skip] & 0x80) != 0) content.Add(0);
            content.AddRange(Slice(value, skip, value.Length - skip));
            return content.ToArray();
        }

        private static byte[] Tlv(byte tag, byte[] content)
        {
            var result = new List<byte> { tag };
            if (content.Length < 0x80)
            {
                result.Add((byte)content.Length);
            }
            else
            {
                var length = new List<byte>();
                for (int n = content.Length; n > 0; n >>= 8) length.Insert(0, (byte)n);
                result.Add((byte)(0x80 | length.Count));
                result.AddRange(length);
            }
            result.AddRange(content);
            return result.ToArray();
        }

        // Reads one tag, length and value at position, moves position past it and returns the value.
        private static byte[] ReadTlv(byte[] data, ref int position, byte tag)
        {
            if (position + 2 > data.Length || data[position] != tag)
                throw new CryptographicException("Unexpected DER content.");
            position++;
            int length = data[position++];
            if (length >= 0x80)
            {
                int count = length & 0x7F;
                if (count == 0 || count > 3 || position + count > data.Length)
                    throw new CryptographicException("Unsupported DER length.");
                length = 0;
                for (int n = 0; n < count; n++) length = (length << 8) | data[position++];
            }
            if (position + length > data.Length) throw new CryptographicException("DER value runs past the end.");
            byte[] value = Slice(data, position, length);
            position += length;
            return value;
        }

        private static string DecodeOid(byte[] oid)
        {
            var parts = new List<string> { (oid[0] / 40).ToString(), (oid[0] % 40).ToString() };
            long arc = 0;
            for (int n = 1; n < oid.Length; n++)
            {
                arc = (arc << 7) | (oid[n] & 0x7Fu);
                if ((oid[n] & 0x80) == 0)
                {
                    parts.Add(arc.ToString());
                    arc = 0;
                }
            }
            return string.Join(".", parts);
        }

        private static byte[] Slice(byte[] data, int offset, int length)
        {
            byte[] result = new byte[length];
            Array.Copy(data, offset, result, 0, length);
            return result;
        }
    }
}
