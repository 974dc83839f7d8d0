/*
 * Each access asks the ResourceManager for the DI2023 bitmap stored with this class's resources.
 */
using System.Drawing;
using System.Resources;

namespace DichiarazioniIntento2023.My.Resources
{
	internal static class Resources
	{
		static readonly ResourceManager manager = new ResourceManager(typeof(Resources));

		internal static Bitmap DI2023 => (Bitmap)manager.GetObject("DI2023");
	}
}
