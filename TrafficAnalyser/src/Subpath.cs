/*
 * Holds a subpath as seven fields packed into one 64-bit value. The fields are a 4-bit level in
 * bits 0–3 and one byte each for channel, XVt, Vt, Jif, Cbw and Side, at bits 16, 24, 32, 40, 48
 * and 56. Bits 4–15 are reserved. Pack and the property setters write into this shared word, and
 * the getters and Unpack read it back out, so a value built either way decodes the same.
 */
namespace TrafficAnalyser
{
    public class Subpath
    {
        /// <summary>
        /// Whole packed word. It starts at 0 unless a raw value or fields are given, and reserved
        /// bits 4–15 keep whatever the raw constructor supplied.
        /// </summary>
        private ulong _mSubpath;
        
        #region Enumerations
        /// <summary>
        /// Widths in bits, which match the masks below. The 4 + 12 + 6×8 bits total 64.
        /// </summary>
        private enum FieldSizes
		{
                // @formatter:off
			LevelSize    =  4,
			UnusedSize   = 12,
			ChannelSize  = 8,
			XVtSize      = 8,
			VtSize       = 8,
			JifSize      = 8,
			CbwSize      = 8,
			SideSize     = 8
                        // @formatter:on
        };
		/// <summary>
		/// Each start is the previous start plus the previous width, so no fields overlap.
		/// </summary>
		private enum BitStartPositions
		{
                        // @formatter:off
			LevelStart   =  0,
			UnusedStart  =  4,
			ChannelStart = 16,
			XVtStart     = 24,
			VtStart      = 32,
			JifStart     = 40,
			CbwStart     = 48,
			SideStart    = 56
                        // @formatter:on
        };
		/// <summary>
		/// Masks of each field's width, applied before shifting so a value cannot spill into a
		/// neighbouring field.
		/// </summary>
		private enum BitMasks
		{
			LevelMask   = 0xF,
                        // @formatter:off
			UnusedMask  = 0xFFF,
			ChannelMask = 0xFF,
			XVtMask     = 0xFF,
			VtMask      = 0xFF,
			JifMask     = 0xFF,
			CbwMask     = 0xFF,
			SideMask    = 0xFF
                        // @formatter:on
        };
        public enum PathLevel
        {
			plNone    = 0,
			plDomain  = 1,
			plNode    = 2,
			plSide    = 3,
			plCbw     = 4,
			plJif     = 5,
			plVt      = 6,
			plXVt     = 7,
			plChannel = 8,
			/// <summary>
			/// Alias with value 7, so plChannelOld and plXVt compare equal.
			/// </summary>
			plChannelOld = plXVt
        }
        #endregion

        #region Constructors
        public Subpath()
        {
            _mSubpath = 0;
        }
		public Subpath(ulong subpath)
		{
			_mSubpath = subpath;
		}
		/// <summary>
		/// The path level is cast to byte and then cut to 4 bits by Pack, so only levels 0–15
		/// round-trip.
		/// </summary>
		public Subpath( PathLevel	pathLevel,
						byte		side,
						byte		cbw,
						byte		jif,
						byte		vt,
						byte		xvt,
						byte		channel)
			{
				_mSubpath = Pack((byte)pathLevel, side, cbw, jif, vt, xvt, channel);
			}
        #endregion

		#region Properties
        public byte Cbw
		{
            get
            {
                // Shifts the field down to bit 0 and masks it. Each byte getter follows the same
                // pattern.
                return (byte)((_mSubpath >> (int)BitStartPositions.CbwStart) & (ulong)BitMasks.CbwMask);
            }
            set
            {
				// Clears the old field first so its bits don't OR together with the new value. The
				// same two steps are used by every setter.
				_mSubpath &= ~((ulong)BitMasks.CbwMask << (int)BitStartPositions.CbwStart);
                _mSubpath |= (ulong)(value & (int)BitMasks.CbwMask)<<(int)BitStartPositions.CbwStart;
            }
        }
        public byte Channel
		{
            get
            {
                return (byte)((_mSubpath>>(int)BitStartPositions.ChannelStart) & (ulong)BitMasks.ChannelMask);
            }
            set
            {
				_mSubpath &= ~((ulong)BitMasks.ChannelMask<<(int)BitStartPositions.ChannelStart);
				_mSubpath |= (ulong)(value & (int)BitMasks.ChannelMask)<<(int)BitStartPositions.ChannelStart;
            }
        }
        public byte Jif
		{
            get
            {
                return (byte)((_mSubpath >> (int)BitStartPositions.JifStart) & (ulong)BitMasks.JifMask);
            }
            set
            {
				_mSubpath &= ~((ulong)BitMasks.JifMask << (int)BitStartPositions.JifStart);
                _mSubpath |= (ulong)(value & (int)BitMasks.JifMask)<<(int)BitStartPositions.JifStart;
            }
        }
        /// <summary>
        /// Occupies the low nibble, so it needs no shift.
        /// </summary>
        public byte Level
		{
            get
            {
                return (byte)(_mSubpath & (uint)BitMasks.LevelMask);
            }
            set
            {
				_mSubpath &= ~((ulong)BitMasks.LevelMask);
                // Only the low 4 bits are kept, so setting 0x1A stores 0xA.
                _mSubpath |= (ulong)(value & (int)BitMasks.LevelMask);
            }
        }
        public byte Side
		{
            get
            {
                return (byte)((_mSubpath >> (int)BitStartPositions.SideStart) & (ulong)BitMasks.SideMask);
            }
            set
            {
				_mSubpath &= ~((ulong)BitMasks.SideMask << (int)BitStartPositions.SideStart);
                _mSubpath |= (ulong)(value & (int)BitMasks.SideMask)<<(int)BitStartPositions.SideStart;
            }
        }
        /// <summary>
        /// Raw packed word, including any reserved bits.
        /// </summary>
        public ulong Value {
            get { return _mSubpath; }
        }
        public byte Vt
		{
            get
            {
                return (byte)((_mSubpath >> (int)BitStartPositions.VtStart) & (ulong)BitMasks.VtMask);
            }
            set
            {
				_mSubpath &= ~((ulong)BitMasks.VtMask << (int)BitStartPositions.VtStart);
                _mSubpath |= (ulong)(value & (int)BitMasks.VtMask)<<(int)BitStartPositions.VtStart;
            }
        }
        public byte XVt
		{
            get
            {
                return (byte)((_mSubpath >> (int)BitStartPositions.XVtStart) & (ulong)BitMasks.XVtMask);
            }
            set
            {
				_mSubpath &= ~((ulong)BitMasks.XVtMask << (int)BitStartPositions.XVtStart);
             _mSubpath |= (ulong)(value & (int)BitMasks.XVtMask)<<(int)BitStartPositions.XVtStart;
            }
        }
        #endregion

		#region Methods
		/// <summary>
		/// Builds a word from scratch with reserved bits 4–15 zero. For example, level 2, side 1,
		/// cbw 3 and channel 5 with the rest 0 give 0x0103000000050002.
		/// </summary>
		public static ulong Pack(byte level, byte side, byte cbw, byte jif, byte vt, byte xvt, byte channel)
		{
			ulong newSubpath = (ulong) 0;
			newSubpath |= (channel & (ulong)BitMasks.ChannelMask) << (int) BitStartPositions.ChannelStart;
			newSubpath |= (xvt & (ulong)BitMasks.XVtMask) << (int) BitStartPositions.XVtStart;
			newSubpath |= (vt & (ulong)BitMasks.VtMask) << (int) BitStartPositions.VtStart;
			newSubpath |= (jif & (ulong)BitMasks.JifMask) << (int) BitStartPositions.JifStart;
			newSubpath |= (cbw & (ulong)BitMasks.CbwMask) << (int) BitStartPositions.CbwStart;
			newSubpath |= (side & (ulong)BitMasks.SideMask) << (int) BitStartPositions.SideStart;
			newSubpath |= (level & (ulong)BitMasks.LevelMask);
			return newSubpath;
		}
		/// <summary>
		/// Copies every field out through the getters. Reserved bits are not returned, so repacking
		/// the outputs drops them.
		/// </summary>
		public void Unpack(ref byte level, ref byte side, ref byte cbw, ref byte jif, ref byte vt, ref byte xvt, ref byte channel)
		{
			level = Level;
			side = Side;
			cbw = Cbw;
			jif = Jif;
			vt = Vt;
			xvt = XVt;
			channel = Channel;
		} 
        #endregion
    }
}
