using System;
using System.Collections.Generic;
using System.Text;

namespace C1Flash.Tests
{
    // Reads back what a test rendered: the SWF header and its tags, frame by frame.
    public class Swf
    {
        public string Signature;
        public int FileLength, Xmin, Xmax, Ymin, Ymax, FrameRate, FrameCount;
        public List<Tag> Tags = new List<Tag>();

        public class Tag
        {
            public int Code, Frame;
            public byte[] Body;
            public int UI16(int at) { return Body[at] | Body[at + 1] << 8; }
        }

        public Swf(byte[] data)
        {
            Signature = Encoding.ASCII.GetString(data, 0, 3);
            FileLength = BitConverter.ToInt32(data, 4);
            int bitPos = 64, n = Bits(data, ref bitPos, 5);
            int[] r = new int[4];
            for (int i = 0; i < 4; i++)
                r[i] = Bits(data, ref bitPos, n);
            Xmin = r[0]; Xmax = r[1]; Ymin = r[2]; Ymax = r[3];
            int pos = (bitPos + 7) / 8;
            FrameRate = BitConverter.ToUInt16(data, pos);
            FrameCount = BitConverter.ToUInt16(data, pos + 2);
            pos += 4;
            int frame = 0;
            while (pos < data.Length)
            {
                int head = BitConverter.ToUInt16(data, pos), len = head & 0x3F;
                pos += 2;
                if (len == 0x3F) { len = BitConverter.ToInt32(data, pos); pos += 4; }
                Tag tag = new Tag { Code = head >> 6, Frame = frame, Body = new byte[len] };
                Array.Copy(data, pos, tag.Body, 0, len);
                pos += len;
                Tags.Add(tag);
                if (tag.Code == 1) frame++;
            }
        }

        public List<Tag> OfCode(int code) { return Tags.FindAll(t => t.Code == code); }

        // The character id at each depth once a frame is shown; placing at a taken depth throws.
        public SortedDictionary<int, int> DisplayList(int frame)
        {
            var list = new SortedDictionary<int, int>();
            foreach (Tag t in Tags.FindAll(t => t.Frame <= frame))
                if (t.Code == 26) list.Add(t.UI16(1), t.UI16(3));
                else if (t.Code == 28) list.Remove(t.UI16(0));
            return list;
        }

        // The text of a DefineEditText as the library writes it: after id, bounds, flags, font, colour and layout.
        public static string EditText(Tag tag)
        {
            int bitPos = 16, n = Bits(tag.Body, ref bitPos, 5);
            int pos = (bitPos + 4 * n + 7) / 8 + 2 + 4 + 4 + 9;
            int variableEnd = Array.IndexOf(tag.Body, (byte)0, pos);
            int end = Array.IndexOf(tag.Body, (byte)0, variableEnd + 1);
            return Encoding.UTF8.GetString(tag.Body, variableEnd + 1, end - variableEnd - 1);
        }

        // Unsigned; the sizes and bounds a test reads are never negative.
        static int Bits(byte[] data, ref int bitPos, int count)
        {
            int v = 0;
            for (int i = 0; i < count; i++, bitPos++)
                v = v << 1 | (data[bitPos / 8] >> (7 - bitPos % 8) & 1);
            return v;
        }
    }
}
