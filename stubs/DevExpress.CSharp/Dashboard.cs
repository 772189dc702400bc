// Stand-in for the vendor's types that the dashboard pieces (folder 001) reference:
// they only name these types, so each is empty.
namespace DevExpress.XtraDashboard {
	public class DashboardDesigner { }
	public class DashboardViewer { }
	public class DragAreaControl { }
}
namespace DevExpress.DashboardCommon.Native {
	public interface IErrorHandler { }
	public interface IWaitFormActivator { }
}
namespace DevExpress.DashboardCommon.DB {
	public interface IDataConnectionParametersProvider { }
	public class DataReferences { }
	public class DataReference { }
	public class DataSelection { }
}
namespace DevExpress.Xpo.DB {
	public class DBTable { }
}
namespace DevExpress.LookAndFeel {
	public class UserLookAndFeel { }
}
namespace DevExpress.Utils.Drawing {
	public class ObjectPainter { }
}
