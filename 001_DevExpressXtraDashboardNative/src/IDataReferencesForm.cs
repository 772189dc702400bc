/*
 * Pairs an internal disposable form that returns DataReferences with an internal factory that
 * builds it from a selection, key table, alias, existing references and look-and-feel.
 */
using DevExpress.DashboardCommon.DB;
using DevExpress.LookAndFeel;
using DevExpress.Xpo.DB;
using System;
using System.Collections.Generic;
namespace DevExpress.XtraDashboard.Native {
	interface IDataReferencesForm : IDisposable {
		DataReferences GetReferences();
	}
	interface IDataReferencesFormProvider {
		IDataReferencesForm CreateForm(DataSelection dataSelection, DBTable keyDBTable, string alias,
			IList<DataReference> references, UserLookAndFeel lookAndFeel);
	}
}
