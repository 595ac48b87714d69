/*
 * Design-time type editor whose method a opens a browser page with a code letter, serial and node
 * value in its query, then returns a fixed product string; editing is modal when a component
 * instance exists.
 */
using System;
using System.ComponentModel;
using System.Drawing.Design;
using System.Runtime.InteropServices;
using System.Diagnostics;

namespace nsoftware.core
{
	/// <summary>
	/// The class used by the design-time editor to get product version info.
	/// </summary>
	[ComVisible(false)]
	public class ipm80by : System.Drawing.Design.UITypeEditor
	{
		public object a(int key, ITypeDescriptorContext context, IServiceProvider provider, object value)
		{
			int verMaster = 0;
			string sn = null;
			// A failed lookup is ignored, leaving verMaster 0 and sn null for the query.
			try
			{
				sn = ipm80bn.a(key, (System.Type)null, ref verMaster, ref sn, false);
			}
			catch (Exception)
			{
			}
			// verMaster 0 yields 'A', 1 yields 'B'.
			char serialType = (char)((int)'A' + verMaster);
			string url = "http://www.vendor.example/about/?"
				+ "prod=IMN8A" 
				+ "&code=" + serialType 
				+ "&bld=3933" 
				+ "&nodeid=" + ipm80ak.a()
				+ "&sno=" + sn;
			Process.Start(url);
			return "IP*Works! S/MIME V8 [Build 3933]";
		}	
		
		public override UITypeEditorEditStyle GetEditStyle(System.ComponentModel.ITypeDescriptorContext context)
		{
			if (context != null && context.Instance != null)
				return UITypeEditorEditStyle.Modal;
			return base.GetEditStyle(context);
		}
	}
}
