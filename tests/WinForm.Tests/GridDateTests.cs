/*
 * Tests the GridDate value types: DateTime built from fields or ticks, TimeSpan arithmetic and
 * parsing with its hour rollover, and DialNumber parsing, masking, shifting and comparing.
 */
using System.Linq;
using Xunit;
using GD = WinForm.GridDate;

namespace WinForm.Tests {
  public class GridDateTests {
    [Fact]
    public void DateTimeFromFieldsCountsGregorianLeapDays()
    {
      // 2000-01-01 is 730486 days (the count the code documents); TimeZone seconds come off.
      Assert.Equal(63113990400L, new GD.DateTime(2000, 1, 1, 0, 0, 0, 0).Seconds);
      // 730486 days × 86400 s = 63113990400 s; a TimeZone of 3600 gives exactly one hour less.
      Assert.Equal(63113990400L - 3600, new GD.DateTime(2000, 1, 1, 0, 0, 0, 3600).Seconds);
      // Across century and leap-year edges the fields stay in step with System.DateTime.
      var dates = new[] {
        new System.DateTime(1899, 12, 31), new System.DateTime(1900, 1, 1), new System.DateTime(1903, 12, 31),
        new System.DateTime(1904, 1, 1), new System.DateTime(2000, 2, 29), new System.DateTime(2100, 3, 1),
        new System.DateTime(2023, 6, 15, 13, 45, 30) };
      // Standard minus the matching System.DateTime gives one offset per date; a single distinct
      // offset means both count leap days alike, with 1900 and 2100 not leap and 2000 leap.
      var offsets = dates.Select(d => new GD.DateTime(d.Year, d.Month, d.Day, d.Hour, d.Minute, d.Second, 0).Standard - d);
      Assert.Single(offsets.Distinct());
    }

    [Fact]
    public void DateTimeAddsAndSubtractsTimeSpansAndPrintsItsDate()
    {
      var date = new GD.DateTime(new System.DateTime(2023, 1, 1, 8, 0, 0).Ticks);
      Assert.Equal("2023-01-01 08:00:00", date.ToString("yyyy-MM-dd HH:mm:ss", "en-US"));
      Assert.Equal(new System.DateTime(2023, 1, 1, 8, 0, 0).ToString(), date.ToString());
      // TimeSpan(1, 2, 3, 4) is 1 day 2 h 3 min 4 s, so 08:00:00 on 1 January becomes 10:03:04 on
      // 2 January, and subtracting it must give back a value equal to the start under ==.
      var later = date + new GD.TimeSpan(1, 2, 3, 4);
      Assert.Equal(new System.DateTime(2023, 1, 2, 10, 3, 4), later.Standard);
      Assert.True(later - new GD.TimeSpan(1, 2, 3, 4) == date);
    }

    [Fact]
    public void TimeSpanReadsFieldsAndText()
    {
      var span = new GD.TimeSpan("1.02:03:04");
      Assert.Equal(new long[] { 1, 2, 3, 4 }, new[] { span.Days, span.Hours, span.Minutes, span.Seconds });
      Assert.Equal("1.02:03:04", span.ToString());
      Assert.Equal(174600, new GD.TimeSpan(1, 24, 30, 0).TotalSeconds);   // 24:30 rolls to the next day
      Assert.Equal(86399, new GD.TimeSpan(0, 24, 0, 0).TotalSeconds);     // 24:00 is the day's last second
      // Hours past 24 are not rolled over: 25:00 gives a span of zero seconds.
      Assert.Equal(0, new GD.TimeSpan(0, 25, 0, 0).TotalSeconds);
    }

    [Fact]
    public void DialNumberStoresMasksAndShiftsSymbols()
    {
      var number = new GD.DialNumber();
      // set reports success on the bracketed text yet keeps only "0812", while the same symbols
      // without brackets or space are all kept.
      Assert.True(number.set("(0812) 555*#"));
      Assert.Equal("0812", number.ToString());
      Assert.True(number.set("0812555*#"));
      Assert.Equal("0812555*#", number.ToString());
      var mask = new GD.DialNumber();
      Assert.True(mask.net("0812"));
      Assert.Equal(4, mask.length());
      var prefix = new GD.DialNumber();
      prefix.set("0812");
      // The mask is four symbols long, so & and >> 4 both keep the first four symbols, "0812",
      // while << 4 drops them and leaves "555*#"; a shift of zero leaves the number with << but
      // empties it with >>.
      Assert.True((number & mask) == prefix);
      Assert.True((number >> 4) == prefix);
      var tail = new GD.DialNumber();
      tail.set("555*#");
      Assert.True((number << 4) == tail);
      Assert.True((new GD.DialNumber(8, 1) << 0) == new GD.DialNumber(8, 1));
      Assert.True((number >> 0) == new GD.DialNumber());
      // A number longer than 16 symbols is greater than a ulong equal to its high part.
      Assert.True(new GD.DialNumber(5, 1) >= 5UL);
    }
  }
}
