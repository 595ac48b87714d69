/*
 * Builds an ipm80eg from strings and an ipm80f object; every constructor funnels into the
 * four-argument one, which applies only non-empty or non-null arguments, then passes "attachment"
 * to h.
 */
namespace nsoftware.core
{
	using System;
	using System.Security;

	internal class ipm80bo : ipm80eg
	{
		public ipm80bo() : this("", "", null, "") { }
		public ipm80bo(string A_0) : this(A_0, "", null, "") { }
		/// <summary>
		/// The arguments swap: A_1 becomes the content type and A_0 goes to i.
		/// </summary>
		public ipm80bo(string A_0, string A_1) : this(A_1, A_0, null, "") { }
		public ipm80bo(string A_0, nsoftware.core.j2cs.ipm80f A_1): this("", A_0, A_1, "") {}
		public ipm80bo(string A_0, nsoftware.core.j2cs.ipm80f A_1, string A_2) : this("", A_0, A_1, A_2) { }
		public ipm80bo(string A_0, string A_1, nsoftware.core.j2cs.ipm80f A_2, string A_3) 	{
			if(A_3.Length > 0) {
				d(A_3);
			}
			if(A_0.Length > 0) {
				ContentType(A_0);
			}
			if(A_1.Length > 0) {
				i(A_1);
			}
			if(A_2 != null) {
				ContentObject(A_2);
			}
			h("attachment");
		}

#pragma warning disable 1591

		public String ContentType() {
			return base.p();
		}

		public nsoftware.core.j2cs.ipm80f ContentObject() {
			return base.e();
		}

		/// <summary>
		/// If a content object is already set, the value is also passed to b.
		/// </summary>
		public override void i(string A_0) {
			base.i(A_0);
			if(ContentObject() != null) {
				base.b(A_0);
			}
		}

		public void ContentType(string A_0) {
			base.k(A_0);
		}

		/// <summary>
		/// A non-null object is preceded by a call to b with the result of l().
		/// </summary>
		public void ContentObject(nsoftware.core.j2cs.ipm80f A_0) {
			if(A_0 != null) {
				base.b(base.l()); 
			}
			base.b(A_0);
		}

		/// <summary>
		/// Shallow copy, so the clone shares the content object.
		/// </summary>
		public override object Clone() {
			return MemberwiseClone();
		}
	}
}
