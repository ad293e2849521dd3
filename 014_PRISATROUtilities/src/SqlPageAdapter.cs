/*
 * Page adapter that supplies an SqlPageStatePersister to hold its page's state.
 */
using System.Web.UI;
using System.Web.UI.Adapters;

namespace PRISATRO.Utilities
{
	public class SqlPageAdapter : PageAdapter
	{
		private SqlPageStatePersister m_persister;

		#region PageAdapter Members

		public override PageStatePersister GetStatePersister()
		{
			// The persister is created once, on first request, and reused after that.
			if(null == m_persister)
				m_persister = new SqlPageStatePersister( Page );
			return m_persister;
		}

		#endregion
	}
}
