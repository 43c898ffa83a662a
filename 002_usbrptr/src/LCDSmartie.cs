using Microsoft.VisualBasic;
using System;

namespace usbrptr
{
	/// <summary>
	/// Plug-in entry class. Every public function takes two string parameters and returns a string,
	/// and none of them throws, because failures become a fixed return value.
	/// </summary>
	public class LCDSmartie
	{
		public LCDSmartie()
		{
		}

		/// <summary>
		/// Returns the raw LatestCode value. If either parameter equals "about", it returns a
		/// description instead. A missing value comes back as an empty string.
		/// </summary>
		public string function1(string param1, string param2)
		{
			string result;
			try
			{
				string setting = Interaction.GetSetting("Raptor", "Reporting", "LatestCode", "");
				// Uses the non-short-circuit |, so both comparisons always run. The match is
				// case-sensitive.
				if (param1 == "about" | param2 == "about")
				{
					result = " returns code";
				}
				else
				{
					result = setting;
				}
			}
			catch (Exception)
			{
				// This path returns "err", while every other function returns an empty string
				// on failure.
				result = "err";
			}
			return result;
		}

		/// <summary>
		/// Translates LatestCode into text. "about" is checked before "filter", so passing both
		/// returns the description.
		/// </summary>
		public string function2(string param1, string param2)
		{
			string result;
			try
			{
				string setting = Interaction.GetSetting("Raptor", "Reporting", "LatestCode", "");
				if (param1 == "about" | param2 == "about")
				{
					result = "returns explained code, accepter parameters (1or2): \"filter\" or nothing";
				}
				else
				{
					if (param1 == "filter" | param2 == "filter")
					{
						// The filter form reduces a code to its state. R-003 maps to the same
						// "Locked" as the L codes, and R-010 maps to the same "Armed" as
						// Any code missing from this list gives an empty string.
						switch (setting)
						{
							case "L-000":
							case "L-001":
							case "L-002":
							case "L-003":
								result = "Locked";
								break;
							case "U-000":
							case "U-001":
							case "U-002":
							case "U-009":
							case "U-010":
								result = "Unlocked";
								break;
							case "W-001":
								result = "Wrong Key";
								break;
							case "W-002":
								result = "Wrong Pass";
								break;
							case "W-003":
								result = "Wrong Login";
								break;
							case "R-001":
								result = "Start";
								break;
							case "R-002":
								result = "End";
								break;
							case "R-003":
								result = "Locked";
								break;
							case "R-004":
								result = "Armed";
								break;
							case "R-005":
								result = "Disarmed";
								break;
							case "R-006":
								result = "Disabled";
								break;
							case "R-007":
								result = "Enabled";
								break;
							case "R-008":
								result = "Disabled";
								break;
							case "R-010":
								result = "Armed";
								break;
							default:
								result = "";
								break;
						}
						// Returns early, so the detailed switch below runs only when "filter"
						// is absent from both parameters.
						return result;
					}
					// Detailed form. Every code in the filter switch must also appear here,
					// otherwise the two forms disagree on which codes are known.
					switch (setting)
					{
						case "L-000":
							result = "Locked";
							break;
						case "L-001":
							result = "Locked - USB";
							break;
						case "L-002":
							result = "Locked - Remote";
							break;
						case "L-003":
							result = "Locked - Tray";
							break;
						case "U-000":
							result = "Unlocked";
							break;
						case "U-001":
							result = "Unlocked - USB";
							break;
						case "U-002":
							result = "Unlocked - Pass";
							break;
						case "U-009":
							result = "Unlocked - Network";
							break;
						case "U-010":
							result = "Unlocked - Serial";
							break;
						case "W-001":
							result = "Wrong Key";
							break;
						case "W-002":
							result = "Wrong Pass";
							break;
						case "W-003":
							result = "Wrong Login";
							break;
						case "R-001":
							result = "Start";
							break;
						case "R-002":
							result = "End";
							break;
						case "R-003":
							result = "Locked - Heartbeat";
							break;
						case "R-004":
							result = "Armed - Heartbeat";
							break;
						case "R-005":
							result = "Disarmed - Heartbeat";
							break;
						case "R-006":
							result = "Disabled - Heartbeat";
							break;
						case "R-007":
							result = "Enabled";
							break;
						case "R-008":
							result = "Disabled";
							break;
						case "R-010":
							result = "Armed";
							break;
						default:
							result = "";
							break;
					}
				}
			}
			catch (Exception)
			{
				result = "";
			}
			return result;
		}

		public string function3(string param1, string param2)
		{
			string result;
			try
			{
				// Reads Status rather than LatestCode and returns it untranslated.
				string setting = Interaction.GetSetting("Raptor", "Reporting", "Status", "");
				if (param1 == "about" | param2 == "about")
				{
					result = "returns status";
				}
				else
				{
					result = setting;
				}
			}
			catch (Exception)
			{
				result = "";
			}
			return result;
		}

		/// <summary>
		/// Always returns an empty string unless "about" is passed.
		/// </summary>
		public string function4(string param1, string param2)
		{
			string result;
			try
			{
				if (param1 == "about" | param2 == "about")
				{
					result = "  function 4 is for future use ";
				}
				else
				{
					result = "";
				}
			}
			catch (Exception)
			{
				result = "";
			}
			return result;
		}

		/// <summary>
		/// Unlike the others, this has no try block, because it only compares and returns literals.
		/// </summary>
		public string function20(string param1, string param2)
		{
			string result;
			if (param1 == "about" | param2 == "about")
			{
				result = "  Credits to Petra Lindqvist ";
			}
			else
			{
				result = " usbrptr.dll version 1.0 by Jorvik. A plugin for LCD Smartie - USB Raptor is an open source lock utility ";
			}
			return result;
		}

		/// <summary>
		/// This is the minimum refresh interval requested from the host. The same value is returned
		/// on every call.
		/// </summary>
		public int GetMinRefreshInterval()
		{
			return 100;
		}
	}
}
