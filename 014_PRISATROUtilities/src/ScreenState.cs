/*
 * Keeps a form's window state, restore bounds and desktop bounds in a serializable object so
 * callers can store them and reapply them later. SaveScreenBounds copies the three values from the
 * form; ApplyScreenBounds puts them back only when saved bounds exist and intersect some screen's
 * working area, and otherwise leaves Windows to pick default bounds.
 */
using System;
using System.Drawing;
using System.Windows.Forms;

namespace PRISATRO.Utilities
{
	/// <summary>
	/// A stored restore location for a form.  You will need to persist it, however.
	/// </summary>
	[Serializable()]
	public class ScreenState
	{
		public Rectangle RestoreBounds
		{
			get {return m_restoreBounds;}
			set {m_restoreBounds = value;}
		}

		public Rectangle Bounds
		{
			get {return m_bounds;}
			set {m_bounds = value;}
		}

		public FormWindowState FormWindowState 
		{ 
			get {return m_formWindowState;}
			set {m_formWindowState = value;}
		}

		private FormWindowState m_formWindowState = FormWindowState.Normal;
		private Rectangle m_bounds = Rectangle.Empty;
		private Rectangle m_restoreBounds = Rectangle.Empty;

		public void ApplyScreenBounds(Form aForm)
		{
			// The window is made normal first so the bounds below are applied to a normal window
			// before the saved state is restored.
			aForm.WindowState = FormWindowState.Normal;
			aForm.StartPosition = FormStartPosition.WindowsDefaultBounds;

			if(Bounds != Rectangle.Empty && IsVisibleOnAnyScreen(Bounds))
			{
				aForm.StartPosition = FormStartPosition.Manual;

				// For a maximized window RestoreBounds is applied, so un-maximizing returns to the
				// saved normal size; the visibility test above still uses Bounds.
				if(FormWindowState == FormWindowState.Maximized)
					aForm.Bounds = RestoreBounds;
				else
					aForm.DesktopBounds = Bounds;

				aForm.WindowState = FormWindowState;
			}
		}

		public void SaveScreenBounds(Form aForm)
		{
			FormWindowState = aForm.WindowState;
			RestoreBounds = aForm.RestoreBounds;
			Bounds = aForm.DesktopBounds;
		}

		public static bool IsVisibleOnAnyScreen( Rectangle rect)
		{
			foreach (Screen screen in Screen.AllScreens)
			{
				if (screen.WorkingArea.IntersectsWith(rect))
					return true ;
			}
			return false;
		}
	}
}
