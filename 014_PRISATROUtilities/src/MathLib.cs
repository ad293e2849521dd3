using System;

namespace PRISATRO.Utilities
{
	/// <summary>
	/// Static class that provides functionality for performing more complex math functions.
	/// </summary>
	public sealed class MathLib
	{
		// Hide constructor
		private MathLib()
		{
		}
		
		/// <summary>
		/// Performs linear interpolation between 2 input numbers.
		/// </summary>
		/// <param name="actualValue">Input value used to calculate output.</param>
		/// <param name="lowValue">Value to use as 'low' in calculation.</param>
		/// <param name="hiValue">Value to use as 'high' in calculation.</param>
		/// <param name="lowRel">Range to mndering into for 'low'.</param>
		/// <param name="hiRel">Range to mndering into for 'high'.</param>
		/// <returns></returns>
		public static double Interpolate( int actualValue, int lowValue, int hiValue, double lowRel, double hiRel )
		{
			double val = (double)actualValue;
			double low = (double)lowValue;
			double hi = (double)hiValue;
			// Maps actualValue from [lowValue, hiValue] onto [lowRel, hiRel], for example 5 in
			// 0..10 to 100..200 gives 150; equal low and high values divide by zero.
			return ( (double)( val - low )/( hi - low ) * ( hiRel - lowRel) ) + lowRel;
		}

		/// <summary>
		/// Gets the absolute value of the given double.
		/// </summary>
		public static double AbsVal( double value )
		{
			if( value < 0 )
				return -value;
            
			return value;
		}

		public static int RoundInt( double value )
		{
			// Do unsigned rounding and add sign back at end
			double pvalue = AbsVal( value );

			// Get the first decimal as an integer ( this is bad but required for comparison )
			int decimalValue = (int)( pvalue * 10 ) % 10;
			double result = 0;

			// Do rounding decisions
			if( decimalValue < 5 )
				result = (int)Math.Round( Math.Floor( pvalue ), 0 ); // Round down
			else
				result = (int)Math.Round( Math.Ceiling( pvalue ), 0 ); // Round up

			if( value < 0 )
				result = -result;

			return (int)result;
		}

		/// <summary>
		/// Do rounding to a number of decimals defined by user
		/// </summary>
		/// <remarks>Will pass for single, double, and decimal values that aren't more
		/// than 64-bits in size.
		/// 
		/// 1.0011 becomes 1.00
		/// -4.0919 becomes -4.09
		/// 0.95576 becomes 0.96
		/// 0.95502 becomes 0.96
		/// 0.95382 becomes 0.95
		/// 0.904 becomes 0.90
		/// -1232.2928 becomes -1232.29
		/// </remarks>
		public static double RoundDouble( double value, int decimals )
		{
			// Can't round to more than this
			if( decimals == Int32.MaxValue )
				throw new ArgumentOutOfRangeException( "decimals", "decimals must be less than Int32.MaxValue" );

			// Do unsigned rounding and add sign back at end
			int multiplier = (int)Math.Pow( 10, decimals + 1 );
			double pvalue = AbsVal( value * multiplier );

			// First decimal - This is bad but required for comparison
			int decimalValue = (int)( pvalue % 10 );

			// Radix respected, represents count of decimals
			double result = pvalue / 10;

			// Do rounding decisions
			if( value < 0 )
			{
				// RoundDoubleNegDown is always false, so negative values take the same path as
				// positive ones.
				if( RoundDoubleNegDown )
				{
					// Round down case
					if( decimalValue <= 5 )
						result = Math.Floor( result );
					else
						result = Math.Ceiling( result );
				}
				else
				{
					// Round up case
					if( decimalValue < 5 )
						result = Math.Floor( result );
					else
						result = Math.Ceiling( result );
				}
			}
			else
			{
				// A digit of 5 or more rounds up by itself, even with nothing after it, for
				// example 95.5 gives 96 and 0.96.
				if( decimalValue < 5 )
					result = Math.Floor( result );
				else
					result = Math.Ceiling( result );
			}

			// Scale down number accordinly, add radix back
			multiplier = (int)Math.Pow( 10, decimals );
			double resultValue = result / multiplier;

			// Add sign back in
			if( value < 0 )
				resultValue = -resultValue;

			return resultValue;
		}

		private static double Power( double baseValue, int exponent )
		{
			// Only valid for a positive base.
			return Math.Exp( Math.Log( baseValue ) * exponent );
		}

		private static double Frac( double value )
		{
			// The int cast truncates toward zero and overflows beyond the int range.
			return value - ( (int)value );
		}

		public static double RoundToN( double value, int n, int decimals )
		{
			//Get the amount to round
			double roundValue = value * Power( 10, decimals );

			//Round
			if( Frac( roundValue / n ) > 0.499999999 )
				roundValue = ( (int)( roundValue/n + 1 ) ) * n;
			else
				roundValue = ( (int)( roundValue/n ) ) * n;

			//Put decimal back in place and return
			roundValue = RoundDouble( roundValue/ Power( 10, decimals ), decimals ) ;
            return roundValue;
		}

		public static double RoundUpToN( double value, int n, int decimals )
		{
			//Get the amount to round
			double roundValue = value * Power( 10, decimals );

			//Round if needed
			if( Frac( roundValue ) > 0 )
				roundValue = (int)( roundValue + 1 );

			//Round
			if( Frac( roundValue / n ) > 0 )
				roundValue = ( (int)( roundValue/n + 1 ) ) * n;
			
			//Put decimal back in place and return
			roundValue = RoundDouble( roundValue/ Power( 10, decimals ), decimals ) ;
			return roundValue;
		}

		public static double RoundDownToN( double value, int n, int decimals )
		{
			//Get the amount to round
			double roundValue = value * Power( 10, decimals );

			//Round
			roundValue = ( (int)( roundValue/n ) ) * n;
			
			//Put decimal back in place and return
			roundValue = RoundDouble( roundValue/ Power( 10, decimals ), decimals );
            return roundValue;
		}

		public static double TruncN( double value, int decimals )
		{
			// The work is done in decimal so the cut does not pick up binary noise, for example
			// 1.239 with 2 decimals gives 1.23 and -1.239 gives -1.23.
			decimal wholePart = Math.Truncate( (decimal)value );
			decimal fractionPart = (decimal)value - wholePart;
			decimal power = (decimal)Math.Pow( 10, decimals );
			decimal temp = Math.Truncate( fractionPart * power )/power;

			decimal ret = wholePart + temp;

			return (double)ret;
		}

		/// <summary>
		/// Makes RoundDouble round a negative value's trailing 5 toward zero when set to true.
		/// </summary>
		public static readonly bool RoundDoubleNegDown = false;
	}
}
