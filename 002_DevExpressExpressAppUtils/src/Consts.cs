using System.Windows.Forms;

namespace DevExpress.ExpressApp.Utils {
    class Consts {

        /// <summary>
        /// Being a const, this string is copied into every use at compile time.
        /// </summary>
        public const string FileVersion = "12.2.8.0";

    }
}
