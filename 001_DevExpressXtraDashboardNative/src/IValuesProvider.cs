/*
 * Exposes a read-only, non-generic IList of values, with no element type fixed.
 */
using System.Collections;
namespace DevExpress.XtraDashboard.Native {
	public interface IValuesProvider {
		IList Values { get; }
	}
}
