/*
 * Sets the first business class found that implements IBaseAuditDataItemPersistent as the new
 * audit trail module's persistent audit data type when the designer creates the component.
 */
using System;
using System.Collections;
using System.Collections.Generic;

using DevExpress.ExpressApp.Design;
using DevExpress.Persistent.AuditTrail;

namespace DevExpress.ExpressApp.AuditTrail.Design {
	public class AuditTrailDesigner : XafModuleDesigner {
		public override void InitializeNewComponent(IDictionary defaultValues) {
			base.InitializeNewComponent(defaultValues);
			if (this.Component != null) {
				ICollection persistentAuditDataTypes =
					DesignHelper.FindBusinessClassDescendants<IBaseAuditDataItemPersistent>(this, false);
				if (persistentAuditDataTypes.Count > 0) {
					foreach (Type persistentAuditDataType in persistentAuditDataTypes) {
						((AuditTrailModule)Component).AuditDataItemPersistentType = persistentAuditDataType;
						// Only the first matching type is assigned; any other matches are ignored.
						break;
					}
				}
			}
		}
	}
}
