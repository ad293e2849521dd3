/*
 * Steps through an ArrayList in order for the non-generic IEnumerator contract, tracking a
 * position that starts at PRISATROConstants.InvalidNum; MoveNext must be called before Current,
 * and Reset returns to that starting position.
 */
using System;
using System.Collections;

namespace PRISATRO.Utilities
{
	public class PRISATROEnumerator : IEnumerator
	{
		ArrayList items;
		int index;

		public PRISATROEnumerator(ArrayList items)
		{
			this.items = items;
			this.index = PRISATROConstants.InvalidNum;
		}

		public object Current
		{ 
			get	
			{ 
				if(index == PRISATROConstants.InvalidNum)
					throw new InvalidOperationException("You must call MoveNext before you use Current.");
				
				// The list is held by reference, so Count is read live each time.
				if(index >= items.Count)
					throw new InvalidOperationException("You have moved past the end of the collection.");

				return items[index]; 
			} 
		}

		public bool MoveNext() 
		{ 
			index++; 
			return index < items.Count;
		} 

		public void Reset() 
		{ 
			this.index = PRISATROConstants.InvalidNum; 
		}
	}
}
