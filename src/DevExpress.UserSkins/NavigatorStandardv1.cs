/*
 * Supplies two fixed skin name strings through one property.
 */
namespace DevExpress.UserSkins {
	public class NavigatorStandardv1 {
public NavigatorStandardv1() { }

		public string[] SkinInfo1 { get {
			// Each read builds a new array, so caller edits never persist.
			return new string[] { "NavigatorStandard.v1", "navigatorstandard.v1." };
		}}
	}
}
