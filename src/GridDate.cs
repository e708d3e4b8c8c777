/*
 * Keeps moments in time, durations and dial strings as plain integers, so comparing, hashing and
 * adding them are single integer operations. DateTime holds whole seconds in m_seconds and
 * converts to and from System.DateTime ticks through TICK_PER_SECOND and DNET_OFFSET. It can also
 * build that count from calendar fields with leap-cycle arithmetic. TimeSpan holds signed seconds,
 * which DateTime's + and - read through SecondTicks. DialNumber packs up to 32 symbols as four-bit
 * codes across two ulongs, and a zero nibble ends the string. The types share no state, and each
 * method depends only on the value it is given.
 */
using System;
using System.Text;
using System.Windows.Forms;


namespace WinForm.GridDate
{
	/// <summary>
	/// The whole value is m_seconds, and equality, ordering and hashing all compare that one field.
	/// Every input a constructor rejects leaves it at 0, the same as default(DateTime).
	/// </summary>
	public struct DateTime
	{
		// this is for each date        	
		internal long m_seconds;

		// converter DateTime to internal format
		private static readonly int[] STD_DAY = new int[] { 31, 28, 31, 30, 31, 30, 31, 31, 30, 31, 30, 31 };
		/// <summary>
		/// Row 1 is used for leap years and row 0 for common years. Each entry is the number of
		/// days before the month starts; for example, row 1, index 2 (March) is 60 = 31 + 29.
		/// </summary>
		private static readonly int[,] DAYS_OF_MONTHS = new int[,] { 
																		{ 0, 31, 59, 90,120,151,181,212,243,273,304,334 }, 
																		{ 0, 31, 60, 91,121,152,182,213,244,274,305,335 } 
																   };


		// days
		private const long DAYS_PER_YEARS    =  365L;
		private const long DAYS_PER_4_YEARS  =  1461L;
		private const long DAYS_PER_100_YEARS = 36524L;
		/// <summary>
		/// The cycle lengths are 365 days per year plus leap days: 4*365+1 = 1461, 100*365+24 =
		/// 36524 and 400*365+97 = 146097.
		/// </summary>
		private const long DAYS_PER_400_YEARS = 146097L;


		// subscrat time to convert from c# base date to XLT c unix date
		private const long DNET_OFFSET       = 31683600L;

		// used to detect if this is c#
		private const long DMAX_VALUES       = 100000000000L;

	
		// this is the base secs
		private const long TICK_PER_SECOND   = 10000000L;

		// day offsets
		public const long DAYS_OFFSET       = 62167305600;



		// second for days
		private const long TIME_PER_DAY      = 86400L;
		// second for hours
		private const long TIME_PER_HOUR     = 3600L;
		// for minutes
		private const long TIME_PER_MINUTE   = 60L;
		// seconds
		private const long TIME_PER_SECOND   = 1L;
		private const long HOUR_PER_DAY     = 24L;
		private const long MINUTE_PER_HOUR  = 60L;
		private const long SECOND_PER_MINUTE = 60L;

		private const long TIME_PER_CHINA_YEARS = 31556952L;		// unix
	
		private const long TIME_PER_CHINA_MONTH = 2629746L;

		// CHINA yesas offset
		private const long TIME_CHINA_YESAS_OFFSET = -3011376L;


		/// <summary>
		/// Folds days, hours, minutes and seconds into one count of seconds. For example, dd=1,
		/// hh=2, mm=3, ss=4 gives ((1*24+2)*60+3)*60+4 = 93784.
		/// </summary>
		private static long TimeFomula( long dd, int hh, int mm, int ss )
		{
			return ( ( ( dd * HOUR_PER_DAY + hh ) * MINUTE_PER_HOUR + mm ) * SECOND_PER_MINUTE + ss );
		}

		public long Seconds { get { return m_seconds; } set { m_seconds = value; } }

		/// <summary>
		/// Removes DNET_OFFSET before scaling to 100-nanosecond ticks. The setter divides by
		/// TICK_PER_SECOND, so a tick value read back after a set is rounded down to a whole
		/// second.
		/// </summary>
		public long Ticks { get { return ( m_seconds - DNET_OFFSET ) * TICK_PER_SECOND; } set { m_seconds = ( value / TICK_PER_SECOND ) + DNET_OFFSET; } }

		public System.DateTime Standard 
		{	// convert the DateTime internal to standard DateTime 
			// System.DateTime throws ArgumentOutOfRangeException for negative ticks, so reading
			// this when m_seconds is below DNET_OFFSET throws, and that includes the zero left by
			// a rejected input.
			get { return new System.DateTime( ( m_seconds - DNET_OFFSET ) * TICK_PER_SECOND ); } 
			set { m_seconds = ( value.Ticks / TICK_PER_SECOND ) + DNET_OFFSET; } 
		}


		public DateTime( long value )
		{
			// Picks the unit by size. Seconds counted from year 1 stay below 10^11, while
			// System.DateTime ticks for any recent year are around 6*10^17, so larger values are
			// taken as ticks and converted.
			if( value < DMAX_VALUES )
				m_seconds = value;
			else
				m_seconds = ( value / TICK_PER_SECOND ) + DNET_OFFSET;
		}

		public DateTime( string p_string, string p_format, string p_culture, System.Globalization.DateTimeStyles p_style, int TimeZone )
		{
			System.DateTime dte;	
			// A null culture name falls back to "es-ES", and a null format falls back to "G". The
			// text must match the format exactly or the result is 0.
			System.Globalization.CultureInfo culture = new System.Globalization.CultureInfo( p_culture ?? "es-ES" );
			if( System.DateTime.TryParseExact( p_string, p_format ?? "G", culture, p_style, out dte ) )
			{
				// TimeZone is in seconds and is subtracted from the parsed time; for example, 3600
				// stores a moment one hour earlier than the text shows.
				m_seconds = ( dte.Ticks / TICK_PER_SECOND ) + DNET_OFFSET - TimeZone;
			}
			else
				m_seconds = 0;
		}

		public override string ToString()
		{	// convert to a datetime
			// Converts to ticks as Standard does and formats the result with the current culture's
			// default pattern.
			return new System.DateTime( ( m_seconds - DNET_OFFSET ) * TICK_PER_SECOND ).ToString();
		}
		public string ToString( string p_format, string p_culture )
		{	// convert to a datetime
			System.DateTime dte = new System.DateTime( ( m_seconds - DNET_OFFSET ) * TICK_PER_SECOND );
			System.Globalization.CultureInfo culture = new System.Globalization.CultureInfo( p_culture ?? "es-ES" );
			// Uses the same null fallbacks as the parsing constructor, "G" for the format and
			// "es-ES" for the culture.
			return dte.ToString( p_format ?? "G", culture );
		}
		/// <summary>
		/// Builds the seconds count from calendar fields and then subtracts TimeZone seconds. A
		/// year below 1, a day below 1 or a month outside 1..12 returns with m_seconds still 0.
		/// </summary>
		public DateTime( int yy, int mm, int dd, int HH, int MM, int SS, int TimeZone )
		{
			this.m_seconds = 0L;
			if( yy < 1 )
				return;
			if( dd < 1 || mm > 31 )
				return; 
			if( mm < 1 || mm > 12 )
				return; 
			// 2042 new independem estandar
			if( yy > 42 && yy <= 99 )
				yy += 2500;
			else if( yy <= 42 )
				yy += 2000;
			// Maps year numbers. Two-digit years 0..42 become 2000..2042, and 43..99 become
			// 2543..2599, which this step then lowers by 543 to 2000..2056. Four-digit years above
			// 2500 are lowered the same way, so 2560 becomes 2017.
			if( yy > 2500 )
				yy -= 543;
			// Finds the month length, adding February's leap day when the year divides by 400, or
			// divides by 4 but not by 100.
			int dias = ( 2 != mm ) ? STD_DAY[ mm - 1 ] : ( 28 + ( ( ( 0 == ( yy % 400 ) ) || ( ( 0 != ( yy % 100 ) ) && ( 0 == ( yy % 4 ) ) ) ) ? 1 : 0 ) );
			// An out-of-range day is clamped rather than rejected, so 2023-02-30 becomes
			// 2023-02-28.
			if( dd > dias )
				dd = dias;
			int dayadd = 0;
			// Only hour 24 is accepted out of range, and it still needs minutes and seconds within
			// 0..59. Any other invalid time leaves the value at 0.
			if( ( HH > 23 ) || ( HH < 0 ) || ( MM > 59 ) || ( MM < 0 ) || ( SS > 59 ) || ( SS < 0 ) )
			{	// allow only passing 24:00:00
				// hh = 24, mm = ss = 0 for next day
				if( HH != 24 )
					return;
				if( ( MM > 59 ) || ( MM < 0 ) || ( SS > 59 ) || ( SS < 0 ) )
					return;
				// 24:00:00 is read as the last second of the same day.
				if( MM == 0 && SS == 0 )
				{	// retrun end of day 2007-06-12 23:59:59
					HH = 23; MM = 59; SS = 59;
				}
				else
				{	// return 2007-06-13 00:00:00
					// 24:MM:SS with MM or SS non-zero rolls over to MM:SS on the following day.
					dayadd = 1; HH = 0;
				}
			}
			int y = yy;
			// Starts from the days before the month, taking the leap or common row by the same
			// leap rule as above.
			long nn = DAYS_OF_MONTHS[ ( ( ( 0 == ( y % 400 ) ) || ( ( 0 != ( y % 100 ) ) && ( 0 == ( y % 4 ) ) ) ) ? 1 : 0 ), mm - 1 ];
			// Adds whole 400-, 100- and 4-year cycles of the year number, keeping each remainder
			// for the next step.
			nn += ( y / 400 ) * DAYS_PER_400_YEARS;
			y %= 400;
			nn += ( y / 100 ) * DAYS_PER_100_YEARS;
			y %= 100;
			nn += ( y / 4 ) * DAYS_PER_4_YEARS;
			y %= 4;
			if( yy % 400 >= 100 && yy % 100 < 4 ) ++nn;	// the first century of a 400 has 36525 days, a 4-year block from a common century year 1460
			// Adds the last zero to three years one by one, checking each for a leap day. For
			// example, 2003-03-01 gives 59 + 5*146097 + (366+365+365) + 1 = 731641 days.
			for( int ii = y; ii > 0; --ii )
			{
				int j = yy - ii;
				nn += DAYS_PER_YEARS;
				if( ( 0 == ( j % 400 ) ) || ( ( 0 != ( j % 100 ) ) && ( 0 == ( j % 4 ) ) ) )
					++nn;
			}
			nn += dd;
			// For example, 2000-01-01 00:00:00 has nn = 0 + 5*146097 + 1 = 730486, giving
			// 730486*86400 = 63113990400 seconds before TimeZone is subtracted.
			m_seconds = TimeFomula( nn + dayadd, HH, MM, SS ) - TimeZone;
		}

		// add and subs
		public static DateTime operator + ( DateTime date, TimeSpan time ) { return new DateTime( date.m_seconds + time.SecondTicks ); }

		/// <summary>
		/// Both + and - pass the raw sum through the long constructor, so the result is stored as
		/// seconds only while it stays below DMAX_VALUES.
		/// </summary>
		public static DateTime operator - ( DateTime date, TimeSpan time ) { return new DateTime( date.m_seconds - time.SecondTicks ); }

		public static bool operator < ( DateTime a, DateTime b ) { return ( a.m_seconds < b.m_seconds ); }
		public static bool operator > ( DateTime a, DateTime b ) { return ( a.m_seconds > b.m_seconds ); }
		public static bool operator<=(DateTime a, DateTime b) { return ( a.m_seconds <= b.m_seconds ); }
		public static bool operator>=(DateTime a, DateTime b) { return ( a.m_seconds >= b.m_seconds ); }
		public static bool operator!=(DateTime a, DateTime b) { return ( a.m_seconds != b.m_seconds ); }
		public static bool operator ==( DateTime a, DateTime b ) { return ( a.m_seconds == b.m_seconds ); }

		/// <summary>
		/// Only a boxed DateTime of this struct can match, compared by seconds like ==, so
		/// GetHashCode stays consistent with equality.
		/// </summary>
		public override bool Equals( object p_object )
		{
			if( p_object is DateTime )
				return ( this.m_seconds == ( (DateTime)( p_object ) ).m_seconds );
			else
				return false;
		}

		public override int GetHashCode()
		{
			return this.m_seconds.GetHashCode();
		}


	}





	/// <summary>
	/// Symbol positions 0..15 live in h_digit and 16..31 in l_digit. Position 0 sits in the top
	/// nibble, so numeric order of the pair follows symbol order.
	/// </summary>
	public struct DialNumber
	{
		internal ulong	h_digit;
		internal ulong	l_digit;
		/// <summary>
		/// With l_digit zero, this value carries at most 16 symbols.
		/// </summary>
		public DialNumber( ulong	high )
		{
			this.l_digit = (ulong)0;
			this.h_digit = high;
		}

		public DialNumber( ulong	high, ulong low )
		{
			this.l_digit = low;
			this.h_digit = high;
		}

		/// <summary>
		/// Counts leading non-zero nibbles. When l_digit has any bits set, it counts l_digit's
		/// nibbles and adds 16, assuming h_digit is full; otherwise it counts h_digit's. For
		/// example, h = 0x1234500000000000 gives 5.
		/// </summary>
		public int length()
		{
			if( l_digit != (ulong)0 )
			{	// digit long
				int ii;
				for( ii = 0; ii < 16; ++ii  )
				{
					// Position ii selects bits 60-4*ii up to 63-4*ii. For ii in 0..15 the shift is
					// 60 down to 0, so the Math.Max never changes it.
					ulong digit = (ulong)0x0f << Math.Max( 0, ( 60 - ( ii << 2 ) ) );
					if( ( l_digit & digit ) == (ulong)0 )
						break;
				}
				return ii + 16;
			}
			else if( h_digit != (ulong)0 )
			{	// digit hight
				int ii;
				for( ii = 0; ii < 16; ++ii  )
				{
					ulong digit = (ulong)0x0f << Math.Max( 0, ( 60 - ( ii << 2 ) ) );
					if( ( h_digit & digit ) == (ulong)0 )
						break; ;
				}
				return ii;
			}
			return 0;
		}

		/// <summary>
		/// Decodes each nibble back to a keypad character, stopping a part at its first zero
		/// nibble.
		/// </summary>
		public override string ToString()
		{
			StringBuilder target = new StringBuilder( 64 );
			int cnt = 0;
			// When h_digit is zero the result is an empty string, whatever l_digit holds.
			if( h_digit != (ulong)0 )
			{	// process bit a bit
				for( int ii = 0; ii < 16; ++ii )
				{
					// Extracts position ii. For example, h = 0x1A2B000000000000 yields 1, A, 2, B
					// and then 0, printed as "102*".
					char nn = (char)( ( h_digit >> Math.Max( 0, 60 - ( ii << 2 ) ) ) & (ulong)0xf );
					if( nn == (char)0 )
						break;
					if ( ( nn >= (char)0x01 ) && ( nn <= (char)0x09 ) )
					{	// numeric
						++cnt;
						// Codes 1..9 map directly onto '1'..'9' by adding the code to '0'. The
						// character '0' uses code 0x0A because code 0 marks the end.
						target.Append( (char)( (byte)'0' + (byte)nn ) );
					}
					else if( nn == (char)0x0a )
					{	// value of zero
						++cnt;
						target.Append( '0' );
					}
					else if( nn == (char)0x0b )
					{	// '*' (asterisk) is valid on any line
						++cnt;
						target.Append( '*' );
					}
					else if( nn == (char)0x0c )
					{	// '#' (pound) is valid on any line
						++cnt;
						target.Append( '#' );
					}
					else if( nn == (char)0x0d )
					{	// '+' is a valid dialing character at the beginning of the number
						++cnt;
						target.Append( '+' );
					}
					else if( nn == (char)0x0e )
					{	// '-' is a valid dialing character anywhere within the number
						++cnt;
						target.Append( '-' );
					}
					else if( nn == (char)0x0f )
					{	// '?' is valid on any line
						++cnt;
						target.Append( '?' );
					}
				}
				// l_digit is decoded whenever it is non-zero, even if the loop over h_digit
				// stopped early.
				if( l_digit != (ulong)0 )
				{	// process bit a bit
					for( int ii = 0; ii < 16; ++ii )
					{
						char nn = (char)( ( l_digit >> Math.Max( 0, 60 - ( ii << 2 ) ) ) & (ulong)0xf );
						if( nn == (char)0 )
							break;
						if( ( nn >= 0x01 ) && ( nn <= (char)0x09 ) )
						{	// numeric
							++cnt;
							target.Append( (char)( (byte)'0' + (byte)nn ) );
						}
						else if( nn == (char)0x0a )
						{	// value of zero
							++cnt;
							target.Append( '0' );
						}
						else if( nn == (char)0x0b )
						{	// '*' (asterisk) is valid on any line
							++cnt;
							target.Append( '*' );
						}
						else if( nn == (char)0x0c )
						{	// '#' (pound) is valid on any line
							++cnt;
							target.Append( '#' );
						}
						else if( nn == (char)0x0d )
						{	// '+' is a valid dialing character at the beginning of the number
							++cnt;
							target.Append( '+' );
						}
						else if( nn == (char)0x0e )
						{	// '-' is a valid dialing character anywhere within the number
							++cnt;
							target.Append( '-' );
						}
						else if( nn == (char)0x0f )
						{	// '?' is valid on any line
							++cnt;
							target.Append( '?' );
						}
					}
				}
			}
			return target.ToString();
		}

		/// <summary>
		/// Clears both parts, then stores '1'-'9', '0', '*' and '#' one nibble each, stopping at a
		/// NUL character or after 32 symbols. The codes 0x0D to 0x0F, which ToString can print, are
		/// never written here.
		/// </summary>
		public bool set( string p_string )
		{
			this.h_digit = (ulong)0;
			this.l_digit = (ulong)0;
			int pos = 0;
			foreach( char val in p_string )
			{	
				if( val == (char)0 )	// null
					break;
				if( pos >= 32 )
					break;
				//0x00 The digit pressed can be any numeral from zero to nine.
				if( ( val >= (char)49 ) && ( val <= (char)57 ) )
				{
					// Positions below 16 go into h_digit at bit 60-4*pos; later ones go into
					// l_digit at bit 60-4*(pos-16), so position 17 lands in bits 56..59 of
					// l_digit.
					if( pos < 16 )
						h_digit |= ((ulong)( val - (char)48 ) ) << Math.Max( 0, ( 60 - ( pos << 2 ) ) );
					else
						l_digit |= ((ulong)( val - (char)48 ) ) << Math.Max( 0, ( 60 - ( ( pos - 16 ) << 2 ) ) );
					++pos;
				}
				else if( val == (char)48 )
				{	// value 10, digit 0 
					// Zero is stored as 0x0A so that it is not mistaken for the end marker.
					if( pos < 16 )
						h_digit |= (ulong)0x00a << Math.Max( 0, ( 60 - ( pos << 2 ) ) );
					else
						l_digit |= (ulong)0x00a << Math.Max( 0, ( 60 - ( ( pos - 16 ) << 2 ) ) );
					++pos;
				}
				//0x0b - The digit pressed was a * character such as the "#111*" string.
				else if( val == (char)42 )
				{	
					if( pos < 16 )
						h_digit |= (ulong)0x00b << Math.Max( 0, ( 60 - ( pos << 2 ) ) );
					else
						l_digit |= (ulong)0x00b << Math.Max( 0, ( 60 - ( ( pos - 16 ) << 2 ) ) );
					++pos;
				}
				//0x0c - The digit pressed was a # character such as the "#111#" string.
				else if( val == (char)35 )
				{
					if( pos < 16 )
						h_digit |= (ulong)0x00c << Math.Max( 0, ( 60 - ( pos << 2 ) ) );
					else
						l_digit |= (ulong)0x00c << Math.Max( 0, ( 60 - ( ( pos - 16 ) << 2 ) ) );
					++pos;
				}
				else if( pos > 0 )
					break;
			}
			// Characters that cannot be stored are skipped until the first stored symbol and end
			// parsing after it. For example, "(91) 555" stores "91" and returns true. A null
			// string throws NullReferenceException in the foreach.
			return ( pos > 0 );
		}

		/// <summary>
		/// Accepts hex digits in either case, '0', '*' and '#'. Each accepted character writes an
		/// all-ones nibble instead of its own code, so the result marks positions rather than
		/// symbols.
		/// </summary>
		public bool net( string p_string )
		{
			this.h_digit = (ulong)0;
			this.l_digit = (ulong)0;
			int pos = 0;
			foreach( char val in p_string )
			{
				if( val == (char)0 )	// null
					break;
				if( pos >= 32 )
					break;
				if ( ( val >= (char)49 ) && ( val <= (char)57 ) ||
					 ( val >= (char)97 ) && ( val <= (char)102 ) ||
					 ( val >= (char)65 ) && ( val <= (char)70 ) ||
					 ( val == (char)48 ) || ( val == (char)42 ) || ( val == (char)35 ) )
				{
					if( pos < 16 )
					{	// High digit
						this.h_digit |= (ulong)0x00f << Math.Max( 0, ( 60 - ( pos << 2 ) ) );
					}
					else
						this.l_digit |= (ulong)0x00f << Math.Max( 0, ( 60 - ( ( pos - 16 ) << 2 ) ) );
					++pos;
				}
				else if( pos > 0 )
					break;
			}
			// Success depends only on h_digit, which the first accepted character always reaches.
			return ( h_digit != (ulong)0 );
		}
    
		// shift operators        
		public static DialNumber operator <<( DialNumber source, int shift )
		{	// shift bits left for alignment
			// Moves the whole 128-bit value left by four bits per symbol. The top symbols of
			// l_digit carry into the bottom of h_digit; with shift 2, the first two symbols of
			// l_digit become the last two of h_digit. With shift 0 nothing carries, as a shift by
			// 64 bits would be taken as a shift by 0.
			ulong h_digit = ( source.h_digit << ( shift << 2 ) ) | ( ( shift == 0 ) ? 0 : ( source.l_digit >> ( 64 - ( shift << 2 ) ) ) );
			ulong l_digit = ( source.l_digit << ( shift << 2 ) );
			return new DialNumber( h_digit, l_digit );
		}

		/// <summary>
		/// Keeps the first `shift` symbols and clears the rest; for example, shift 3 on "12345"
		/// keeps "123". A mask of all ones shifted left by 64-4*shift bits keeps the top 4*shift
		/// bits.
		/// </summary>
		public static DialNumber operator >>( DialNumber source, int shift )
		{	// shift bits right for alignment
			// As in <<, shift 0 is apart, because a shift by 64 bits would be taken as one by 0.
			long h_digit = ( shift >= 16 ) ? ( (long)source.h_digit ) : ( shift == 0 ) ? 0 : ( (long)source.h_digit & ( unchecked( (long)0xffffffffffffffff ) << Math.Max( 0, ( 64 - ( shift << 2 ) ) ) ) );
			// l_digit is cleared entirely unless shift is above 16, and then it keeps its first
			// shift-16 symbols.
			ulong l_digit = (ulong)( ( shift <= 16 ) ? ( 0 ) : ( (long)source.l_digit & ( unchecked( (long)0xffffffffffffffff ) << Math.Max( 0, ( 64 - ( ( shift - 16 ) << 2 ) ) ) ) ) );
			return new DialNumber( (ulong)h_digit, l_digit );
		}

		/// <summary>
		/// Compares h_digit first and uses l_digit only to break ties. Because symbols are codes
		/// and not digits, "19" sorts before "10": after '1', 9 is less than 0x0A.
		/// </summary>
		public static bool operator <( DialNumber source, DialNumber destination )
		{
			if( source.h_digit < destination.h_digit )
				return true;
			else if( source.h_digit > destination.h_digit )
				return false;
			return source.l_digit < destination.l_digit; 
		}

		public static bool operator <=( DialNumber source, DialNumber destination )
		{
			if( source.h_digit < destination.h_digit )
				return true;
			else if( source.h_digit > destination.h_digit )
				return false;
			return source.l_digit <= destination.l_digit; 
		}

		public static bool operator >( DialNumber source, DialNumber destination )
		{
			if( source.h_digit > destination.h_digit )
				return true;
			else if( source.h_digit < destination.h_digit )
				return false;
			return source.l_digit > destination.l_digit; 
		}

		public static bool operator >=( DialNumber source, DialNumber destination )
		{
			if( source.h_digit > destination.h_digit )
				return true;
			else if( source.h_digit < destination.h_digit )
				return false;
			return source.l_digit >= destination.l_digit; 
		}

		public static bool operator !=( DialNumber source, DialNumber destination )
		{
			// Two dial numbers are equal only when both parts match.
			return ( source.h_digit != destination.h_digit ) || ( ( source.l_digit != destination.l_digit ) ); 
		}

		public static bool operator ==( DialNumber source, DialNumber destination )
		{
			return ( source.h_digit == destination.h_digit ) && ( ( source.l_digit == destination.l_digit ) ); 
		}

		/// <summary>
		/// Combines the two numbers part by part, which pairs with &gt;&gt; or with net's all-ones
		/// nibbles for masking.
		/// </summary>
		public static DialNumber operator &( DialNumber source, DialNumber destination )
		{
			return new DialNumber( source.h_digit & destination.h_digit, source.l_digit & destination.l_digit );
		}


		/// <summary>
		/// The ulong is compared as a number with an empty low part, but this operator looks at
		/// h_digit alone.
		/// </summary>
		public static bool operator <( DialNumber number, ulong access )
		{
			return ( number.h_digit < access ); 
		}

		public static bool operator <=( DialNumber number, ulong access )
		{
			if( number.h_digit < access )
				return true;
			else if( ( number.h_digit == access ) && ( number.l_digit == 0 ) )
				return true;;
			return false;
		}

		public static bool operator >( DialNumber number, ulong access )
		{
			if( number.h_digit > access )
				return true;
			else if( ( number.h_digit == access ) && ( number.l_digit > 0 ) )
				return true;;
			return false;
		}

		public static bool operator >=( DialNumber number, ulong access )
		{
			if( number.h_digit > access )
				return true;
			else if( number.h_digit == access )
				return true;;
			return false;
		}

		public static bool operator !=( DialNumber number, ulong access )
		{
			return ( ( number.h_digit != access ) || ( number.l_digit != (ulong)0 ) ); 
		}

		public static bool operator ==( DialNumber number, ulong access )
		{
			// Equality with a ulong also requires l_digit to be zero, so a number longer than 16
			// symbols never equals a ulong.
			return ( ( number.h_digit == access ) && ( number.l_digit == (ulong)0 ) ); 
		}

		public static ulong operator &( DialNumber number, ulong access )
		{
			// Only the high part is masked and returned, so positions 16..31 are ignored.
			return ( ( number.h_digit & access ) ); 
		}

		public override bool Equals( object p_object )
		{
			if( p_object is DialNumber )
			{
				DialNumber number = (DialNumber)p_object;
				return ( this.h_digit == number.h_digit ) && ( this.l_digit == number.l_digit );
			}
			else
				return false;
		}

		public override int GetHashCode()
		{
			// XORing the two parts keeps the hash consistent with ==, since equal values always
			// give equal hashes.
			return ( this.h_digit.GetHashCode() ^ this.l_digit.GetHashCode() );
		}

	} //End struct DialNumber









	/// <summary>
	/// A signed count of whole seconds. Equality, ordering and hashing all use m_seconds.
	/// </summary>
	public struct TimeSpan
	{
		private long m_seconds;

		private static readonly int[,] DAYS_OF_MONTHS = new int[,] { 
												{ 0,31, 59, 90,120,151,181,212,243,273,304,334 }, 
												{ 0,31, 60, 91,121,152,182,213,244,274,305,335 } 
											};

		private const long TIME_PER_DAY       = 86400;	// unix

		private const long TICK_PER_SECOND    = 10000000L;

		public TimeSpan( int seconds )
		{
			m_seconds = seconds;
		}
		public TimeSpan( long seconds )
		{
			m_seconds = seconds;
		}

		/// <summary>
		/// A negative day count, or any time other than the accepted forms, leaves m_seconds at 0.
		/// For example, (1, 24, 30, 0) becomes day 2 at 00:30:00, which is 174600 seconds.
		/// </summary>
		public TimeSpan( int dd, int hh, int mm, int ss )
		{
			m_seconds = 0;
			if( ( dd >= 0 ) )
			{	// arbira posibilidad de 2007-09-11 24:00:00
				// 24:00:00 is read as 23:59:59 of the same day.
				if( ( hh == 24 ) && ( mm == 0 ) && ( ss == 0 ) )
					m_seconds = TimeFomula( dd, 23, 59, 59 );
				else if( ( 0 <= hh && hh <= 23 ) && ( 0 <= mm && mm <= 59 ) && ( 0 <= ss && ss <= 59 ) )
					m_seconds = TimeFomula( dd, hh, mm, ss );
				else if( ( hh == 24 ) && ( ( 0 <= mm && mm <= 59 ) && ( 0 <= ss && ss <= 59 ) ) )
					m_seconds = TimeFomula( dd + 1, 0, mm, ss );
			}
		}

		public TimeSpan( string value )
		{
			System.TimeSpan dte;	
			// The invariant "c" format is [-][d.]hh:mm:ss[.fffffff]. Text that does not match
			// gives 0.
			if ( System.TimeSpan.TryParseExact( value, "c", null, out dte ) )
			{
				// Integer division drops fractional seconds, truncating toward zero for negative
				// spans as well.
				m_seconds = ( dte.Ticks / TICK_PER_SECOND );
			}
			else
				m_seconds = 0;
		}

		public override string ToString()
		{
			// Converts back to ticks and prints in System.TimeSpan's default [-][d.]hh:mm:ss form.
			return new System.TimeSpan( m_seconds * TICK_PER_SECOND ).ToString();
		}
		/// <summary>
		/// Each part uses truncating division and remainder, so a negative span gives negative
		/// parts. For example, 93784 seconds gives 1 day, 2 hours, 3 minutes and 4 seconds.
		/// </summary>
		public long Days { get { return ( m_seconds / TIME_PER_DAY ); } }
		public long Hours { get { return ( ( m_seconds / 3600 ) % 24 ); } }
		public long Minutes { get { return ( ( m_seconds / 60 ) % 60 ); } }
		public long Seconds { get { return ( m_seconds % 60 ); } }
		/// <summary>
		/// TotalDays equals Days and TotalSeconds equals SecondTicks, since each part is a whole
		/// number of seconds; TotalHours for 93784 seconds is 26.
		/// </summary>
		public long TotalDays { get { return ( m_seconds / TIME_PER_DAY ); } }
		public long TotalHours { get { return ( m_seconds / 3600 ); } }
		public long TotalMinutes { get { return ( m_seconds / 60 ); } }
		public long TotalSeconds { get { return ( m_seconds ); } }
		/// <summary>
		/// Gives raw read and write access to the seconds count, which DateTime's + and - operators
		/// rely on.
		/// </summary>
		public long SecondTicks { get { return ( m_seconds ); } set { m_seconds = value; } }

		private static long TimeFomula( long dd, int hh, int mm, int ss )
		{
			return ( ( ( dd * 24 + hh ) * 60 + mm ) * 60 + ss );
		}

		// add and subs
		public static TimeSpan operator+( TimeSpan a, TimeSpan b ) { return new TimeSpan( a.m_seconds + b.m_seconds ); }
		public static TimeSpan operator-( TimeSpan a, TimeSpan b ) { return new TimeSpan( a.m_seconds - b.m_seconds ); }
		public static bool operator<( TimeSpan a, TimeSpan b ) { return ( a.m_seconds < b.m_seconds ); }
		public static bool operator>( TimeSpan a, TimeSpan b ) { return ( a.m_seconds > b.m_seconds ); }
		public static bool operator<=( TimeSpan a, TimeSpan b ) { return ( a.m_seconds <= b.m_seconds ); }
		public static bool operator>=( TimeSpan a, TimeSpan b ) { return ( a.m_seconds >= b.m_seconds ); }
		public static bool operator !=( TimeSpan a, TimeSpan b ) { return ( a.m_seconds != b.m_seconds ); }
		public static bool operator==( TimeSpan a, TimeSpan b ) { return ( a.m_seconds == b.m_seconds ); }
		/// <summary>
		/// Division and multiplication return a plain long count of seconds, not a TimeSpan.
		/// Dividing by zero throws DivideByZeroException.
		/// </summary>
		public static long operator /( TimeSpan time, int value ) { return ( time.m_seconds / value ); }
		public static long operator /( TimeSpan time, long value ) { return ( time.m_seconds / value ); }
		public static long operator *( TimeSpan time, int value ) { return ( time.m_seconds * value ); }
		public static long operator *( TimeSpan time, long value ) { return ( time.m_seconds * value ); }
		/// <summary>
		/// Integers added or subtracted here are read as seconds.
		/// </summary>
		public static TimeSpan operator +( TimeSpan time, int value ) { return new TimeSpan( time.m_seconds + value ); }
		public static TimeSpan operator +( TimeSpan time, long value ) { return new TimeSpan( time.m_seconds + value ); }
		public static TimeSpan operator -( TimeSpan time, int value ) { return new TimeSpan( time.m_seconds - value ); }
		public static TimeSpan operator -( TimeSpan time, long value ) { return new TimeSpan( time.m_seconds - value ); }

		/// <summary>
		/// Only a boxed TimeSpan of this struct can match, compared by seconds like ==.
		/// </summary>
		public override bool Equals( object p_object )
		{
			if( p_object is TimeSpan )
				return ( this.m_seconds == ( (TimeSpan)( p_object ) ).m_seconds );
			else
				return false;
		}

		public override int GetHashCode()
		{
			return this.m_seconds.GetHashCode();
		}

	}


}
