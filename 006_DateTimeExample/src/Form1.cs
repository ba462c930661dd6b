/*
 * Seven click handlers write date results into the labels beside their buttons, reading a picker,
 * the text box or the clock; the designer's property setters attach each handler when
 * InitializeComponent assigns the button.
 */
namespace DateTimeExample
{
    using Microsoft.VisualBasic;
    using System;

    public partial class Form1
    {
        private void Button1_Click(object sender, EventArgs e)
        {
            this.Label1.Text = "DateTimePicker value is: " + this.DateTimePicker1.Value.ToString();
        }

        private void Button2_Click(object sender, EventArgs e)
        {
            this.Label2.Text = DateAndTime.Now.ToShortDateString() + " - " + DateAndTime.Now.ToLongDateString();
        }

        private void Button3_Click(object sender, EventArgs e)
        {
            this.Label3.Text = "Now: " + DateAndTime.Now.ToString();
        }

        private void Button4_Click(object sender, EventArgs e)
        {
            this.Label4.Text = "Today: " + DateAndTime.Now.ToString();
        }

        private void Button5_Click(object sender, EventArgs e)
        {
            DateTime time;
            // When the text doesn't parse under the current culture, the label keeps its earlier
            // text.
            if (DateTime.TryParse(this.TextBox1.Text, out time))
            {
                this.Label5.Text = "Encoded: " + time.ToString();
            }
        }

        private void Button6_Click(object sender, EventArgs e)
        {
            DateTime now = DateAndTime.Now;
            // DayOfWeek is cast to its number, counting from Sunday as 0, so a Wednesday shows 3;
            // DaysInMonth accounts for leap years, giving 29 for February of a leap year.
            this.Label6.Text = "There are " + DateTime.DaysInMonth(now.Year, now.Month) +
                               " days in a current month, Today is " + (int)now.DayOfWeek +
                               ". and this is the " + now.DayOfYear + ". day of the year.";
        }

        private void Button7_Click(object sender, EventArgs e)
        {
            DateTime t1 = this.DateTimePicker2.Value;
            DateTime t2 = this.DateTimePicker3.Value;
            // Compare looks only at ticks, so values of different Kind are not converted before
            // comparing.
            if (DateTime.Compare(t1, t2) < 0)
            {
                this.Label7.Text = "is earlier than";
            }
            else if (DateTime.Compare(t1, t2) > 0)
            {
                this.Label7.Text = "is later than";
            }
            else
            {
                this.Label7.Text = "is the same as";
            }
        }
    }
}
