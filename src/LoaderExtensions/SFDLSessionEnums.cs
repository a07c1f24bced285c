/*
 * Declares the four states a session can be in.
 */
namespace SFDL.LoaderExtensions {
	public class SFDLSessionEnums {
		public enum SFDLSessionState {
			DownloadRunning,
			DonwloadStopped,
			DownloadComplete,
			Queued
		}
	}
}
