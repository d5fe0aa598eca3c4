/*
 * Exposes three string pairs, each a name and its lowercase form ending in a dot.
 */
namespace DevExpress.UserSkins {
	public class genSkin {
		/// <summary>
		/// Each read builds a new array, so edits never affect later reads.
		/// </summary>
		public string[] SkinInfo1 { get { return new string[] { "Rentador", "rentador." }; } }
		public string[] SkinInfo2 { get { return new string[] { "RentadorSkin", "rentadorskin." }; } }
		public string[] SkinInfo3 { get { return new string[] { "RentadorSubLevel", "rentadorsublevel." }; } }
	}
}
