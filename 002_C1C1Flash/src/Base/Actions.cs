namespace C1.C1Flash.Base
{
	/// <summary>
	/// Button state transitions that fire a button's actions (BUTTONCONDACTION condition bits).
	/// </summary>
	internal enum FButtonEvent
	{
		/// <summary>
		/// CondOverDownToOverUp: the mouse is released over the button.
		/// </summary>
		RELEASE = 0x0800
	}

	/// <summary>
	/// A SWF action record: its code and, for codes from 0x80, a UI16 length and data.
	/// </summary>
	internal class FActionRecord
	{
		private int _code;
		private byte[] _data;

		internal FActionRecord(int code, params byte[] data)
		{
			_code = code;
			_data = data;
		}

		internal void Write(SwfData data)
		{
			data.UI8(_code);
			if (_code >= 0x80)
			{
				data.UI16(_data.Length);
				data.Bytes(_data);
			}
		}
	}

	internal class FActionPrevFrame : FActionRecord
	{
		internal FActionPrevFrame() : base(0x05) { }
	}

	internal class FActionNextFrame : FActionRecord
	{
		internal FActionNextFrame() : base(0x04) { }
	}

	internal class FActionStop : FActionRecord
	{
		internal FActionStop() : base(0x07) { }
	}

	/// <summary>
	/// GotoFrame: goes to a zero-based frame.
	/// </summary>
	internal class FActionGotoFrame : FActionRecord
	{
		internal FActionGotoFrame(int frame) : base(0x81, (byte)frame, (byte)(frame >> 8)) { }
	}
}
