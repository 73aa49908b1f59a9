/*
 * Enumerates levels from a bottom level upward, following each level's LevelAbove link until it is
 * null; the first MoveNext yields the bottom level itself, and Reset returns to the state before
 * that.
 */
using System;
using System.Collections;
using System.Collections.Generic;

namespace ContamBase
{
	// Declare the LevelList enumerator class.
	public class LevelListEnumerator : System.Collections.Generic.IEnumerator<ILevel>, System.IDisposable, IEnumerator
	{
		
		private ILevel Bottom;
		
		private ILevel CurrentLevel;
		public LevelListEnumerator(ILevel BottomLevel)
		{
			Bottom = BottomLevel;
		}
		
		object System.Collections.IEnumerator.Current
		{
			get
			{
				return CurrentLevel;
			}
		}
		
		public bool MoveNext()
		{
			if (CurrentLevel == null)
			{
				if (Bottom == null) // list is empty:
				{
					return false;
				}
				CurrentLevel = Bottom;
				return true;
			}
			// Once the top level is reached, later calls keep returning false and Current stays on
			// the top level.
			if (CurrentLevel.LevelAbove != null)
			{
				CurrentLevel = CurrentLevel.LevelAbove;
				return true;
			}
			return false;
		}
		
		public void Reset()
		{
			CurrentLevel = null;
		}
		
		public ILevel Current
		{
			get
			{
				return CurrentLevel;
			}
		}
		
		public void Dispose()
		{
		}
	}
}
