#pragma warning disable 1591

namespace DrameRex.Droid
{
	/// <summary>
	///  Application-specific resource access class
	///
	///  This class was automatically created by the Xamarin Designer and
	///  should not be modified directly. Instead, modify the values in the
	///  Resources/values folder and then save the Resources.cs file.
	/// </summary>
	[System.CodeDom.Compiler.GeneratedCodeAttribute("Xamarin.Android.Build.Tasks", "13.2.1.111")]
	public partial class Resource
	{
		public partial class Style
		{
			static Style()
			{
				global::Android.Runtime.ResourceIdManager.UpdateIdValues();
			}

			private Style()
			{
			}
		}
	}
}
#pragma warning restore 1591
