// Stand-in for DevExpress DevExpress.UserSkins (not served by any registry): called members only, on Windows Forms.
namespace DevExpress.UserSkins
{
	/// <summary>Registers the bonus skins' names with the skin manager.</summary>
	public static class BonusSkins
	{
		public static void Register()
		{
			foreach (var name in new[] { "Coffee", "Liquid Sky", "London Liquid Sky", "Glass Oceans", "Stardust", "Caramel", "Money Twins", "Lilian", "iMaginary", "Black", "Blue", "Darkroom", "Foggy", "Seven", "Sharp", "Springtime", "Summer 2008", "Valentine", "Xmas 2008 Blue", "McSkin", "Pumpkin", "Dark Side", "Whiteprint", "Blueprint" })
				Skins.SkinManager.Default.RegisterSkin(name);
		}
	}
}
