/*
 * Four properties each return a two-element string array that pairs a display name with a
 * lowercase, dot-terminated prefix, and the class keeps no state between calls.
 */
namespace DevExpress.UserSkins {
	public class GarlaLia {

        public GarlaLia()
		{
		}

		/// <summary>
		/// Every get builds a new array, so a caller that edits the returned array never changes
		/// what the next call returns; index 0 is the name and index 1 is the prefix.
		/// </summary>
		public string[] SkinInfo1 {
            get {
                string[] mas = new string[2];
                mas[0] = "Secure";
                mas[1] = "secure.";
                return mas;
            }
        }
        public string[] SkinInfo2 {
            get {
                string[] mas = new string[2];
                mas[0] = "Universal";
                mas[1] = "universal.";
                return mas;
            }
        }
        public string[] SkinInfo3 {
            get {
                string[] mas = new string[2];
                mas[0] = "Custom";
                mas[1] = "custom.";
                return mas;
            }
        }
        /// <summary>
        /// The prefix is the name in lowercase plus a dot, so "Mainform" gives "mainform.".
        /// </summary>
        public string[] SkinInfo4 {
            get {
                string[] mas = new string[2];
                mas[0] = "Mainform";
                mas[1] = "mainform.";
                return mas;
            }
        }
    }
}
