/*
 * Declares the states an item can take, with completion split by whether its hash is valid.
 */
namespace SFDL.LoaderExtensions {
	public class OLV_ItemEnums {
		public enum Status {
			Running,
			Stopped,
			Waiting,
			Complete,
			CompleteHashValid,
			CompleteHashInvalid,
			FileValdilation,
			Failure,
			Queued,
			Retry
		}

	}
}
