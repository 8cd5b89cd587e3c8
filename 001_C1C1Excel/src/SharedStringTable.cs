/*
 * Keeps each distinct cell string once, indexed in order of first use, while counting every
 * reference including repeats. The list holds strings by index and the hashtable maps each string
 * back to its index, so every change updates both; Save writes the total, the distinct count and
 * the strings in the order Load reads them.
 */
using System.Collections;

namespace C1.C1Excel
{
	//--------------------------------------------------------------------
	internal class SharedStringTable : ArrayList
	{
		/// <summary>
		/// Counts references, not distinct strings: adding "a", "b", "a" gives 3 while Count is 2.
		/// </summary>
		private int _total = 0;
		private Hashtable _ht = new Hashtable();

		//--------------------------------------------------------------------
		public override void Clear()
		{
			_total = 0;
			base.Clear();
			_ht.Clear();
		}

		//--------------------------------------------------------------------
		public void Add(string value)
		{
			// count strings referenced in the sheets
			_total++;

			// add strings only once
			if (!_ht.Contains(value))
			{
				// Count is read before base.Add, so it equals the new string's list position, for
				// example 0 for the first.
				_ht.Add(value, this.Count);
				base.Add(value);
			}
		}

		//--------------------------------------------------------------------
		public override int IndexOf(object value) 
		{
			// A string that was never added has no entry, and unboxing the null result throws.
			return (int)_ht[value];
		}

		//--------------------------------------------------------------------
		internal void Load(BiffReader br)
		{
			Clear();
			_total = br.ReadInt32();
			int count = br.ReadInt32();
			for (int i = 0; i < count; i++)
			{
				string s = br.ReadString();
				// The indexer overwrites rather than throwing, so a repeated string maps to its
				// later position.
				_ht[s] = this.Count;
				base.Add(s);
			}
		}

		//--------------------------------------------------------------------
		internal void Save(BiffWriter bw)
		{
			bw.Open(BiffCode.SST);
			bw.Write(_total);
			bw.Write(this.Count);
			for (int i = 0; i < this.Count; i++)
			{
				bw.Write((string)this[i]);
			}
			bw.Close();
		}
	}
}
