// The message's headers and recipients as Ssmtp hands them out, written from its calls: each wraps the engine's list.
namespace nsoftware.IPWorksSMIME {
	public class HeaderList {
		private core.j2cs.ipm80h list;
		private bool readOnly;

		internal HeaderList(core.j2cs.ipm80h list, bool readOnly) {
			this.list = list;
			this.readOnly = readOnly;
		}
	}

	public class MessageRecipientList {
		private core.j2cs.ipm80h list;
		private bool readOnly;

		internal MessageRecipientList(core.j2cs.ipm80h list, bool readOnly) {
			this.list = list;
			this.readOnly = readOnly;
		}
	}
}
