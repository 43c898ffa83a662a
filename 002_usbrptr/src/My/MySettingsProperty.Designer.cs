using System.Diagnostics;
using System.ComponentModel.Design;
using Microsoft.VisualBasic.CompilerServices;

namespace usbrptr.My
{
	[StandardModule, Microsoft.VisualBasic.HideModuleName]
	[DebuggerNonUserCode]
	internal sealed class MySettingsProperty
	{
		[HelpKeyword("My.Settings")]
		internal static MySettings Settings
		{
			get
			{
				return MySettings.Default;
			}
		}
	}
}
