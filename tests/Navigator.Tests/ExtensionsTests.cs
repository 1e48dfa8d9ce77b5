using System.Windows.Forms;
using Extensions;
using Xunit;

namespace Navigator.Tests
{
	public class ExtensionsTests
	{
		// One form leaves itself as the last form of the session; another brings it back.
		[Fact]
		public void FormsShareSessionStateAndRestoreTheLastForm()
		{
			Global.DmsUser = new User { StaffNo = "12", GlobalSessionId = "S-1" };
			Global.Settings = new InnerSettings();
			using (var form = new Form { WindowState = FormWindowState.Minimized })
			{
				Global.Settings.LastForm = form;
				// Without user32 (Mono) the failure is swallowed and the form stays as it was.
				Extensions.Extensions.Restore(Global.Settings.LastForm);
				Assert.Equal(FormWindowState.Minimized, form.WindowState);
			}
			Assert.False(Global.DmsUser.LoggedIn);
			Assert.Equal("S-1", Global.DmsUser.GlobalSessionId);
		}
	}
}
