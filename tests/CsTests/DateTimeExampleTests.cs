/*
 * Tests the date example's seven jobs. Each job N clicks ButtonN and reads LabelN, and the test
 * builds the expected text from DateTime here, so both sides use the same current culture. Jobs
 * that read the clock are checked by prefix and a time window, or by parts taken from the clock
 * just before the click.
 */
using System;
using System.Windows.Forms;
using Xunit;
using static CsTests.Program;

namespace CsTests
{
    public class DateTimeExampleTests
    {
        /// <summary>
        /// Pairs ButtonN with LabelN; job 7, for example, clicks Button7 and returns Label7's text.
        /// </summary>
        private static string Click(Form form, int job)
        {
            Find<Button>(form, "Button" + job).PerformClick();
            return Find<Label>(form, "Label" + job).Text;
        }

        [Fact]
        public void PickerValueIsShown()
        {
            using (Form form = OpenMainForm(typeof(DateTimeExample.Form1)))
            {
                var picked = new DateTime(2013, 8, 23, 10, 30, 0);
                Find<DateTimePicker>(form, "DateTimePicker1").Value = picked;
                Assert.Equal("DateTimePicker value is: " + picked, Click(form, 1));
            }
        }

        [Fact]
        public void ShortAndLongDateOfToday()
        {
            using (Form form = OpenMainForm(typeof(DateTimeExample.Form1)))
            {
                DateTime today = DateTime.Now;
                Assert.Equal(today.ToShortDateString() + " - " + today.ToLongDateString(), Click(form, 2));
            }
        }

        [Theory]
        [InlineData(3, "Now: ")]
        [InlineData(4, "Today: ")]
        public void CurrentDateAndTime(int job, string prefix)
        {
            using (Form form = OpenMainForm(typeof(DateTimeExample.Form1)))
            {
                string shown = Click(form, job);
                Assert.StartsWith(prefix, shown);
                // The text after the prefix is parsed back with the current culture; for example,
                // "Now: " plus a date string leaves only the date for DateTime.Parse.
                DateTime value = DateTime.Parse(shown.Substring(prefix.Length));
                // The parsed time must be between zero and five seconds before now, so a time in
                // the future or an older one fails.
                Assert.InRange(DateTime.Now - value, TimeSpan.Zero, TimeSpan.FromSeconds(5));
            }
        }

        [Fact]
        public void ParseEncodesADateAndLeavesTheLabelOnText()
        {
            using (Form form = OpenMainForm(typeof(DateTimeExample.Form1)))
            {
                Find<TextBox>(form, "TextBox1").Text = "23 Aug 2013";
                // The expected text is the culture's own string for midnight on 23 Aug 2013.
                Assert.Equal("Encoded: " + new DateTime(2013, 8, 23), Click(form, 5));
                // Text that can't be parsed must leave the label unchanged, so the same text is
                // expected again.
                Find<TextBox>(form, "TextBox1").Text = "no date";
                Assert.Equal("Encoded: " + new DateTime(2013, 8, 23), Click(form, 5));
            }
        }

        [Fact]
        public void DaysInMonthDayOfWeekAndDayOfYear()
        {
            using (Form form = OpenMainForm(typeof(DateTimeExample.Form1)))
            {
                DateTime now = DateTime.Now;
                // The day of the week is shown as its integer value, with Sunday as 0.
                Assert.Equal("There are " + DateTime.DaysInMonth(now.Year, now.Month) + " days in a current month, Today is " +
                             (int)now.DayOfWeek + ". and this is the " + now.DayOfYear + ". day of the year.", Click(form, 6));
            }
        }

        [Theory]
        [InlineData(-1, "is earlier than")]
        [InlineData(1, "is later than")]
        [InlineData(0, "is the same as")]
        public void CompareTellsHowTheTwoDatesStand(int days, string expected)
        {
            using (Form form = OpenMainForm(typeof(DateTimeExample.Form1)))
            {
                var second = new DateTime(2013, 8, 23, 12, 0, 0);
                Find<DateTimePicker>(form, "DateTimePicker3").Value = second;
                // days moves DateTimePicker2 against the fixed DateTimePicker3 time; for example,
                // -1 puts it a day earlier and expects "is earlier than".
                Find<DateTimePicker>(form, "DateTimePicker2").Value = second.AddDays(days);
                Assert.Equal(expected, Click(form, 7));
            }
        }
    }
}
