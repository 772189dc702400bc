using System.Runtime.CompilerServices;
namespace DevExpress.ExpressApp.Utils
{
    class Consts
    {
        public const string FileVersion = "12.2.8.0";
    }
}
namespace DevExpress.ExpressApp.AuditTrail.Design {
}
