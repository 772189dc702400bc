using System;
namespace DevExpress.XtraDashboard.Native {
	/// <summary>
	/// Arguments of IContentProvider.Changed: tells whether item properties or data changed.
	/// </summary>
	public class ContentProviderEventArgs : EventArgs {
		readonly ContentProviderChangeReason reason;
		public ContentProviderEventArgs(ContentProviderChangeReason reason) {
			this.reason = reason;
		}
		public ContentProviderChangeReason Reason { get { return reason; } }
	}
}
