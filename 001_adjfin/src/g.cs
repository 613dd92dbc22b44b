// Stand-in for the hidden-string decoder that the form calls as g.ac(id); the original is not in
// the repository. It decodes nothing: it returns a token per id, the id's decimal text, so equal
// ids give equal strings and different ids different ones.
using System.Globalization;

namespace adjfin
{
	internal static class g
	{
		public static string ac(int id)
		{
			return id.ToString(CultureInfo.InvariantCulture);
		}
	}
}
