/*
 * Declares a contract for a source of items and sizing figures around one control, with SetSize,
 * BeginUpdate/EndUpdate bracketing, and Changed and Painted events.
 */
using System;
using System.Collections;
using System.Drawing;
using System.Windows.Forms;
namespace DevExpress.XtraDashboard.Native {
	public interface IContentProvider {
		Control ContentControl { get; }
		ICollection Items { get; }
		Size ItemProportions { get; }
		Size ItemMargin { get; }
		int ItemMinWidth { get; }
		decimal BorderProportion { get; }
		void SetSize(Size size);
		void BeginUpdate();
		void EndUpdate();
		event EventHandler<ContentProviderEventArgs> Changed;
		event EventHandler<PaintEventArgs> Painted;
	}
}
