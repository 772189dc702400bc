// Stand-in for the vendor's audit trail types that the audit trail designer (folder 006) uses.
using System;
using System.ComponentModel;
namespace DevExpress.ExpressApp.AuditTrail {
	public class AuditTrailModule : Component {
		public Type AuditDataItemPersistentType { get; set; }
	}
}
namespace DevExpress.Persistent.AuditTrail {
	public interface IBaseAuditDataItemPersistent { }
}
