/*
 * Tests the list view example through its main form: adding a row from TextBox1 to TextBox3,
 * filling TextBox4 to TextBox6 from the selected row, writing them back with Button1, and deleting
 * with Button5. Cells turns a row into its subitem texts so rows can be compared as string arrays,
 * and Fields reads a set of text boxes the same way.
 */
using System.Linq;
using System.Windows.Forms;
using Xunit;
using static CsTests.Program;

namespace CsTests
{
    public class ListViewExampleTests
    {
        private static string[] Cells(ListViewItem row)
        {
            // SubItems holds the item's own text as its first cell, so a row with three columns
            // gives three strings.
            return row.SubItems.Cast<ListViewItem.ListViewSubItem>().Select(cell => cell.Text).ToArray();
        }

        private static string[] Fields(Form form, params string[] names)
        {
            return names.Select(name => Find<TextBox>(form, name).Text).ToArray();
        }

        [Fact]
        public void AddPutsARowWithIconSix()
        {
            using (Form form = OpenMainForm(typeof(ListViewExample.Form1)))
            {
                var list = Find<ListView>(form, "ListView1");
                // The count is taken first so the test doesn't depend on how many rows the form
                // starts with.
                int before = list.Items.Count;
                Find<TextBox>(form, "TextBox1").Text = "a";
                Find<TextBox>(form, "TextBox2").Text = "b";
                Find<TextBox>(form, "TextBox3").Text = "c";
                Find<Button>(form, "Button3").PerformClick();
                Assert.Equal(before + 1, list.Items.Count);
                ListViewItem row = list.Items[before];
                Assert.Equal(new[] { "a", "b", "c" }, Cells(row));
                // The new row is expected to use image 6, and the small image list to hold 10
                // images.
                Assert.Equal(6, row.ImageIndex);
                Assert.Equal(10, list.SmallImageList.Images.Count);
            }
        }

        [Fact]
        public void SelectingARowFillsTheEditFields()
        {
            using (Form form = OpenMainForm(typeof(ListViewExample.Form1)))
            {
                ListViewItem row = Find<ListView>(form, "ListView1").Items[1];
                // Selecting the row is expected to make the form copy its cells into the three
                // edit fields.
                row.Selected = true;
                Assert.Equal(Cells(row), Fields(form, "TextBox4", "TextBox5", "TextBox6"));
            }
        }

        [Fact]
        public void EditWritesTheFieldsIntoTheSelectedRowOnly()
        {
            using (Form form = OpenMainForm(typeof(ListViewExample.Form1)))
            {
                var list = Find<ListView>(form, "ListView1");
                // Every row's cells are saved so the first click, made with no row selected, can
                // be shown to change nothing.
                string[][] before = list.Items.Cast<ListViewItem>().Select(Cells).ToArray();
                Find<TextBox>(form, "TextBox4").Text = "x";
                Find<TextBox>(form, "TextBox5").Text = "y";
                Find<TextBox>(form, "TextBox6").Text = "z";
                Find<Button>(form, "Button1").PerformClick();
                Assert.Equal(before, list.Items.Cast<ListViewItem>().Select(Cells).ToArray());

                list.Items[2].Selected = true;
                Find<TextBox>(form, "TextBox4").Text = "x";
                Find<TextBox>(form, "TextBox5").Text = "y";
                Find<TextBox>(form, "TextBox6").Text = "z";
                Find<Button>(form, "Button1").PerformClick();
                // Only row 2 takes the new values, and every other row must still match its saved
                // cells.
                before[2] = new[] { "x", "y", "z" };
                Assert.Equal(before, list.Items.Cast<ListViewItem>().Select(Cells).ToArray());
            }
        }

        [Fact]
        public void DeleteRemovesTheSelectedRowAndClearsTheFields()
        {
            using (Form form = OpenMainForm(typeof(ListViewExample.Form1)))
            {
                var list = Find<ListView>(form, "ListView1");
                ListViewItem row = list.Items[0];
                int before = list.Items.Count;
                row.Selected = true;
                Find<Button>(form, "Button5").PerformClick();
                Assert.Equal(before - 1, list.Items.Count);
                // The check is by the item object itself, so the removed row is gone, not just a
                // row with the same text.
                Assert.DoesNotContain(row, list.Items.Cast<ListViewItem>());
                // After the delete, all three edit fields are expected to be empty.
                Assert.Equal(new[] { "", "", "" }, Fields(form, "TextBox4", "TextBox5", "TextBox6"));
            }
        }
    }
}
