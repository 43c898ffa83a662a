using Microsoft.VisualBasic;
using Xunit;

namespace usbrptr.Tests
{
	// Each test writes the values as the reporting program does, under Raptor/Reporting.
	// Mono keeps that registry under HOME, so .ci/run starts the tests with a HOME of their own.
	public class LCDSmartieTests
	{
		readonly LCDSmartie plugin = new LCDSmartie();

		static void Report(string name, string value)
		{
			Interaction.SaveSetting("Raptor", "Reporting", name, value);
		}

		[Fact]
		public void Function1ReturnsTheRawCodeOrItsAboutText()
		{
			Report("LatestCode", "U-009");
			Assert.Equal("U-009", plugin.function1("", ""));
			Assert.Equal(" returns code", plugin.function1("", "about"));
			Assert.Equal(" returns code", plugin.function1("about", ""));
		}

		[Fact]
		public void Function2ExplainsTheCodeInDetailAndWithFilterInShort()
		{
			Report("LatestCode", "R-003");
			Assert.Equal("Locked - Heartbeat", plugin.function2("", ""));
			Assert.Equal("Locked", plugin.function2("filter", ""));
			Assert.Equal("Locked", plugin.function2("", "filter"));
			Assert.StartsWith("returns explained code", plugin.function2("filter", "about"));
		}

		[Fact]
		public void Function3And4And20AndRefreshIntervalAnswerAsTheHostExpects()
		{
			Report("Status", "Armed");
			Assert.Equal("Armed", plugin.function3("", ""));
			Assert.Equal("returns status", plugin.function3("about", ""));
			Assert.Equal("", plugin.function4("", ""));
			Assert.Equal("  function 4 is for future use ", plugin.function4("", "about"));
			Assert.Contains("usbrptr.dll version 1.0", plugin.function20("", ""));
			Assert.Equal("  Credits to Petra Lindqvist ", plugin.function20("about", ""));
			Assert.Equal(100, plugin.GetMinRefreshInterval());
		}

		// Every code the detailed form knows is also known to the filter form, and the short
		// form only drops the detail after " - ".
		[Theory]
		[InlineData("L-000", "Locked", "Locked")]
		[InlineData("L-001", "Locked - USB", "Locked")]
		[InlineData("L-002", "Locked - Remote", "Locked")]
		[InlineData("L-003", "Locked - Tray", "Locked")]
		[InlineData("U-000", "Unlocked", "Unlocked")]
		[InlineData("U-001", "Unlocked - USB", "Unlocked")]
		[InlineData("U-002", "Unlocked - Pass", "Unlocked")]
		[InlineData("U-009", "Unlocked - Network", "Unlocked")]
		[InlineData("U-010", "Unlocked - Serial", "Unlocked")]
		[InlineData("W-001", "Wrong Key", "Wrong Key")]
		[InlineData("W-002", "Wrong Pass", "Wrong Pass")]
		[InlineData("W-003", "Wrong Login", "Wrong Login")]
		[InlineData("R-001", "Start", "Start")]
		[InlineData("R-002", "End", "End")]
		[InlineData("R-004", "Armed - Heartbeat", "Armed")]
		[InlineData("R-005", "Disarmed - Heartbeat", "Disarmed")]
		[InlineData("R-006", "Disabled - Heartbeat", "Disabled")]
		[InlineData("R-007", "Enabled", "Enabled")]
		[InlineData("R-008", "Disabled", "Disabled")]
		[InlineData("R-010", "Armed", "Armed")]
		public void EachKnownCodeHasADetailedAndAShortForm(string code, string detailed, string shortForm)
		{
			Report("LatestCode", code);
			Assert.Equal(detailed, plugin.function2("", ""));
			Assert.Equal(shortForm, plugin.function2("", "filter"));
		}

		[Theory]
		[InlineData("")]
		[InlineData("l-001")]
		public void UnknownOrEmptyCodesExplainAsEmpty(string code)
		{
			Report("LatestCode", code);
			Assert.Equal("", plugin.function2("", ""));
			Assert.Equal("", plugin.function2("filter", ""));
		}

		[Fact]
		public void AboutAndFilterMatchOnlyTheExactLowerCaseWord()
		{
			Report("LatestCode", "L-001");
			Assert.Equal("L-001", plugin.function1("About", "ABOUT"));
			Assert.Equal("Locked - USB", plugin.function2("Filter", "filters"));
		}
	}
}
