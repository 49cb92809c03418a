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
		public partial class Layout
		{
			public const int tabs = 2130837504;

			public const int toolbar = 2130837505;

			static Layout()
			{
				global::Android.Runtime.ResourceIdManager.UpdateIdValues();
			}

			private Layout()
			{
			}
		}

		public partial class Style
		{
			public const int HellobarsplashDark = 2130903040;

			static Style()
			{
				global::Android.Runtime.ResourceIdManager.UpdateIdValues();
			}

			private Style()
			{
			}
		}

        public partial class Styleable
        {
            
            
            private Styleable()
            {
            }
		}
		
		public partial class Xml {
			public const int file_paths = 2131820544;
			
			public const int image_share_filepaths = 2131820545;
			
			public const int standalone_badge = 2131820546;
			
			public const int standalone_badge_gravity_bottom_end = 2131820547;
			
			public const int standalone_badge_gravity_bottom_start = 2131820548;
			
			public const int standalone_badge_gravity_top_start = 2131820549;
			
			public const int standalone_badge_offset = 2131820550;
			
			public const int xamarin_essentials_fileprovider_file_paths = 2131820551;
			
			static Xml() {
				global::Android.Runtime.ResourceIdManager.UpdateIdValues();
			}
			
			private Xml() {
			}
		}
	}
}
#pragma warning restore 1591
