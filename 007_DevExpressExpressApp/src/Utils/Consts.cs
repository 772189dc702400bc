/*
 * Holds one internal constant string giving a file version number.
 */
namespace DevExpress.ExpressApp.Utils {
    internal class Consts {
        public const string FileVersion = "12.2.8.0";
    }
}
