// Stand-in for the vendor's design-time types that the module designers (folders 003, 006,
// 007 and 008) derive from or call, with plain behaviour written from those callers.
using System;
using System.Collections;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.ComponentModel.Design;
using System.Reflection;
namespace DevExpress.ExpressApp.Design {
	public class XafModuleDesigner : ComponentDesigner {
	}
	/// <summary>
	/// Designer of a web module: on a new component it hands the module's skin files to the web
	/// project, here by recording them in SkinFiles for the design host to read.
	/// </summary>
	public abstract class AspNetModuleDesignerBase : XafModuleDesigner {
		readonly List<string> skinFiles = new List<string>();
		public ReadOnlyCollection<string> SkinFiles { get { return skinFiles.AsReadOnly(); } }
		protected abstract string[] GetSkinFileNames();
		public override void InitializeNewComponent(IDictionary defaultValues) {
			base.InitializeNewComponent(defaultValues);
			skinFiles.AddRange(GetSkinFileNames());
		}
	}
	public static class DesignHelper {
		/// <summary>
		/// The non-abstract classes of the loaded assemblies that implement T. The callers pass
		/// false as the last argument; this stand-in does not use it.
		/// </summary>
		public static ICollection FindBusinessClassDescendants<T>(ComponentDesigner designer, bool flag) {
			List<Type> result = new List<Type>();
			foreach (Assembly assembly in AppDomain.CurrentDomain.GetAssemblies()) {
				Type[] types;
				try {
					types = assembly.GetTypes();
				}
				catch (ReflectionTypeLoadException e) {
					types = e.Types;
				}
				foreach (Type type in types) {
					if (type != null && type.IsClass && !type.IsAbstract && typeof(T).IsAssignableFrom(type)) {
						result.Add(type);
					}
				}
			}
			return result;
		}
	}
}
