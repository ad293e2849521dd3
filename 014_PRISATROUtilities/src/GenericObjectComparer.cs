using System;
using System.Collections;
using System.Reflection;

namespace PRISATRO.Utilities
{
	/// <summary>
	/// Comparer class that is useful for comparing 2 objects that implement the 
	/// same properties which allows the comparison to be generic. The idea behind
	/// this class is to set the the type of objects to compare and the property
	/// that should be used in the compare. This allows for the sorting of a list
	/// of objects using a variable comparison property chosen at run time.
	/// 
	/// Sorting is supported for types:
	/// -string
	/// -int
	/// -double
	/// -float
	/// -DateTime
	/// -bool
	/// 
	/// Note: all other types will cause a 0 to be returned indicating they equate.
	/// </summary>
	public class GenericObjectComparer : IComparer
	{
		#region Member Variables

		/// <summary>
		/// Must be set, via the three-argument constructor, before sorting by a property; the
		/// default constructor leaves it null and Compare would then throw.
		/// </summary>
		private Type m_objectType;
		private SortOrder m_sortOrder = SortOrder.Ascending;
		/// <summary>
		/// Used by default when no property name is given.
		/// </summary>
		private string m_sortPropertyName = "Name";

		#endregion


		#region Constructors

		public GenericObjectComparer()
		{

		}

		public GenericObjectComparer( SortOrder sortOrder, string sortPropertyName, Type objectType )
		{
			m_sortOrder = sortOrder;
			m_sortPropertyName = sortPropertyName;
			m_objectType = objectType;
		}
		#endregion

		#region Compare

		/// <summary>
		/// Nulls sort first when ascending and last when descending.
		/// </summary>
		protected int Compare( object x, object y )
		{			
			//If either is null a value needs to be returned to indicate this
			if( x == null && y == null )
			{
				return 0;
			}
			else if( x == null && y != null )
			{
				return (m_sortOrder == SortOrder.Ascending?-1:1);
			}
			else if( x!= null && y == null )
			{
				return (m_sortOrder == SortOrder.Ascending?1:-1);
			}
			else if( m_sortPropertyName != null && m_sortPropertyName.Trim() != string.Empty  )
			{
				// Get the sort property using reflection objects
				PropertyInfo propInfo = m_objectType.GetProperty( m_sortPropertyName );

				// Both objects must have the property on m_objectType, otherwise GetValue throws.
				Object itemX = propInfo.GetValue( x, null );
				Object itemY = propInfo.GetValue( y, null );

				// Because there are no knowable constraints for generic comparisons, we have to assume we don't know
				// what we could be comparing. String, int, float, double, and other basic cases would be handled
				// but the default case would be indeterminate - so the item always equals the other
				if( itemX is string )
				{
					// Case is ignored, so "abc" and "ABC" count as equal.
					return ( m_sortOrder == SortOrder.Ascending? String.Compare( itemX.ToString(), itemY.ToString(), StringComparison.OrdinalIgnoreCase ) :  String.Compare( itemY.ToString(),  itemX.ToString(), StringComparison.OrdinalIgnoreCase ) );
				}
				else if( itemX is int )
				{
					return ( m_sortOrder == SortOrder.Ascending? ((int)itemX).CompareTo( (int)itemY ) : ((int)itemY).CompareTo( (int)itemX ) );
				}
				else if( itemX is double )
				{
					return ( m_sortOrder == SortOrder.Ascending? ((double)itemX).CompareTo( (double)itemY ) : ((double)itemY).CompareTo( (double)itemX ) );
				}
				else if( itemX is float )
				{
					return ( m_sortOrder == SortOrder.Ascending? ((float)itemX).CompareTo( (float)itemY ) : ((float)itemY).CompareTo( (float)itemX ) );
				}
				else if( itemX is DateTime )
				{
					return ( m_sortOrder == SortOrder.Ascending? ((DateTime)itemX).CompareTo( (DateTime)itemY ) : ((DateTime)itemY).CompareTo( (DateTime)itemX ) );
				}
				else if( itemX is bool )
				{
					// false sorts before true when ascending.
					return ( m_sortOrder == SortOrder.Ascending? ((bool)itemX).CompareTo( (bool)itemY ) : ((bool)itemY).CompareTo( (bool)itemX ) );
				}
				else 

					// Not sure what we're dealing with so always return 0 
					return 0;

			}
			else
				return 0;
		}

		#endregion

		#region IComparer Members

		/// <summary>
		/// Implemented explicitly, so the comparer has to be used through IComparer, for example
		/// with ArrayList.Sort.
		/// </summary>
		int IComparer.Compare( object x, object y )
		{
			return Compare( x, y );
		}

		#endregion
	}
}
