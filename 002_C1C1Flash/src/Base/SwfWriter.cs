using System;
using System.Collections;
using System.Drawing;
using System.IO;
using System.IO.Compression;
using System.Text;

namespace C1.C1Flash.Base
{
	/// <summary>
	/// Collects the tags of a movie in order and writes them as an uncompressed SWF file:
	/// header, frame size in twips, 8.8 frame rate, frame count, the tags and the End tag.
	/// </summary>
	internal class SwfWriter
	{
		/// <summary>
		/// SWF 6 is the first version whose text is UTF-8.
		/// </summary>
		private const int Version = 6;

		/// <summary>
		/// The last character id handed out; ids are taken with ++DefineId, so the first is 1.
		/// </summary>
		internal static int DefineId = 0;

		private ArrayList _tags = new ArrayList();

		internal void AddTag(Tag tag)
		{
			_tags.Add(tag);
		}

		internal void WriteToFile(string fileName, int width, int height, float frameRate)
		{
			byte[] data = ToBytes(width, height, frameRate);
			using (FileStream stream = new FileStream(fileName, FileMode.Create, FileAccess.Write))
			{
				stream.Write(data, 0, data.Length);
			}
		}

		internal void WriteToStream(MemoryStream memStream, int width, int height, float frameRate)
		{
			byte[] data = ToBytes(width, height, frameRate);
			memStream.Write(data, 0, data.Length);
		}

		private byte[] ToBytes(int width, int height, float frameRate)
		{
			int frames = 0;
			foreach (Tag tag in _tags)
			{
				if (tag is ShowFrameTag)
				{
					frames++;
				}
			}

			SwfData body = new SwfData();
			body.Rect(new Rectangle(0, 0, width, height));
			// 8.8 fixed point: the low byte holds the fraction, so 12 fps is 0x0C00.
			body.UI16((int)Math.Round(frameRate * 256));
			body.UI16(frames);
			foreach (Tag tag in _tags)
			{
				tag.Write(body);
			}
			// End tag: code 0, no body.
			body.UI16(0);
			byte[] rest = body.ToArray();

			SwfData file = new SwfData();
			file.Bytes(Encoding.ASCII.GetBytes("FWS"));
			file.UI8(Version);
			file.UI32(8 + rest.Length);
			file.Bytes(rest);
			return file.ToArray();
		}
	}

	/// <summary>
	/// A little-endian byte buffer with the bit fields SWF records are made of.
	/// </summary>
	internal class SwfData
	{
		private MemoryStream _stream = new MemoryStream();
		private int _bits;
		private int _bitCount;

		internal byte[] ToArray()
		{
			Align();
			return _stream.ToArray();
		}

		internal void UI8(int value)
		{
			Align();
			_stream.WriteByte((byte)value);
		}

		internal void UI16(int value)
		{
			UI8(value);
			UI8(value >> 8);
		}

		internal void UI32(int value)
		{
			UI16(value);
			UI16(value >> 16);
		}

		internal void Bytes(byte[] data)
		{
			Align();
			_stream.Write(data, 0, data.Length);
		}

		/// <summary>
		/// A null-terminated UTF-8 string.
		/// </summary>
		internal void String(string text)
		{
			Bytes(Encoding.UTF8.GetBytes(text));
			UI8(0);
		}

		/// <summary>
		/// Writes the low count bits of value, highest first; a negative value gives its two's
		/// complement bits, as signed fields need.
		/// </summary>
		internal void UB(int value, int count)
		{
			for (int i = count - 1; i >= 0; i--)
			{
				_bits = (_bits << 1) | ((value >> i) & 1);
				if (++_bitCount == 8)
				{
					_stream.WriteByte((byte)_bits);
					_bits = 0;
					_bitCount = 0;
				}
			}
		}

		internal void Align()
		{
			if (_bitCount > 0)
			{
				UB(0, 8 - _bitCount);
			}
		}

		/// <summary>
		/// The number of bits a signed field needs to hold every value.
		/// </summary>
		internal static int SBits(params int[] values)
		{
			int bits = 1;
			foreach (int value in values)
			{
				int rest = value < 0 ? ~value : value;
				int n = 1;
				for (; rest != 0; rest >>= 1)
				{
					n++;
				}
				bits = Math.Max(bits, n);
			}
			return bits;
		}

		internal void Rect(Rectangle r)
		{
			int n = SBits(r.Left, r.Right, r.Top, r.Bottom);
			UB(n, 5);
			UB(r.Left, n);
			UB(r.Right, n);
			UB(r.Top, n);
			UB(r.Bottom, n);
			Align();
		}

		/// <summary>
		/// A MATRIX with scale (16.16 fixed) and translation (twips), without rotation.
		/// </summary>
		internal void Matrix(int scaleX, int scaleY, int translateX, int translateY)
		{
			bool hasScale = scaleX != Constants.FIXED_1 || scaleY != Constants.FIXED_1;
			UB(hasScale ? 1 : 0, 1);
			if (hasScale)
			{
				int n = SBits(scaleX, scaleY);
				UB(n, 5);
				UB(scaleX, n);
				UB(scaleY, n);
			}
			UB(0, 1);
			int t = translateX == 0 && translateY == 0 ? 0 : SBits(translateX, translateY);
			UB(t, 5);
			UB(translateX, t);
			UB(translateY, t);
			Align();
		}

		internal void IdentityMatrix()
		{
			Matrix(Constants.FIXED_1, Constants.FIXED_1, 0, 0);
		}

		/// <summary>
		/// zlib format (RFC 1950): the deflate data between a 2-byte header and the Adler-32 of the input.
		/// </summary>
		internal static byte[] Zlib(byte[] data)
		{
			MemoryStream stream = new MemoryStream();
			stream.WriteByte(0x78);
			stream.WriteByte(0x9C);
			using (DeflateStream deflate = new DeflateStream(stream, CompressionMode.Compress, true))
			{
				deflate.Write(data, 0, data.Length);
			}
			uint a = 1, b = 0;
			foreach (byte x in data)
			{
				a = (a + x) % 65521;
				b = (b + a) % 65521;
			}
			uint adler = (b << 16) | a;
			for (int shift = 24; shift >= 0; shift -= 8)
			{
				stream.WriteByte((byte)(adler >> shift));
			}
			return stream.ToArray();
		}
	}
}
