// The certificate and firewall settings that Ssmtp hands to and takes from its engine, written from its calls.
namespace nsoftware.IPWorksSMIME {
	public class Certificate {
		private core.ipm80d3 value;

		internal Certificate(core.ipm80d3 value) {
			this.value = value;
		}

		internal core.ipm80d3 Unwrap() {
			return value;
		}
	}

	public class Firewall {
		private core.ipm80a9 value;

		internal Firewall(core.ipm80a9 value) {
			this.value = value;
		}

		internal core.ipm80a9 Unwrap() {
			return value;
		}
	}
}
