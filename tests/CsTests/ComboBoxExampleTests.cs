/*
 * Tests the combo box example through its opened main form. Each test sets the combo box or clicks
 * buttons, then checks the combo's items, style or selection against the two labels, where label3
 * shows the chosen text and Label2 its index.
 */
using System.Windows.Forms;
using Xunit;
using static CsTests.Program;

namespace CsTests
{
    public class ComboBoxExampleTests
    {
        [Fact]
        public void ChoosingAnItemShowsItsTextAndIndex()
        {
            using (Form form = OpenMainForm(typeof(ComboBoxExample.Form1)))
            {
                // Index 2 is the third entry, so the checks expect "Item 3" as the text and "2" as
                // the index.
                Find<ComboBox>(form, "ComboBox1").SelectedIndex = 2;
                Assert.Equal("Item 3", Find<Label>(form, "label3").Text);
                Assert.Equal("2", Find<Label>(form, "Label2").Text);
            }
        }

        /// <summary>
        /// An empty text is expected to be added and selected like any other.
        /// </summary>
        [Theory]
        [InlineData("New Item")]
        [InlineData("")]
        public void AddPutsTheTextLastAndSelectsIt(string text)
        {
            using (Form form = OpenMainForm(typeof(ComboBoxExample.Form1)))
            {
                var combo = Find<ComboBox>(form, "ComboBox1");
                Find<TextBox>(form, "TextBox1").Text = text;
                Find<Button>(form, "Button1").PerformClick();
                // The checks imply four items at the start: one add makes the count 5, puts the
                // text at index 4, and Label2 then shows "4".
                Assert.Equal(5, combo.Items.Count);
                Assert.Equal(text, combo.Items[4]);
                Assert.Equal(text, Find<Label>(form, "label3").Text);
                Assert.Equal("4", Find<Label>(form, "Label2").Text);
            }
        }

        [Fact]
        public void StyleButtonsSwitchBetweenEditableAndListOnly()
        {
            using (Form form = OpenMainForm(typeof(ComboBoxExample.Form1)))
            {
                var combo = Find<ComboBox>(form, "ComboBox1");
                Find<Button>(form, "Button2").PerformClick();
                Assert.Equal(ComboBoxStyle.DropDown, combo.DropDownStyle);
                Find<Button>(form, "Button3").PerformClick();
                Assert.Equal(ComboBoxStyle.DropDownList, combo.DropDownStyle);
            }
        }

        [Fact]
        public void DeselectClearsTheSelectionAndTheLabels()
        {
            using (Form form = OpenMainForm(typeof(ComboBoxExample.Form1)))
            {
                var combo = Find<ComboBox>(form, "ComboBox1");
                // An item is selected first so that the deselect has a selection to clear.
                combo.SelectedIndex = 1;
                Find<Button>(form, "Button5").PerformClick();
                // After Button5 no item is selected, so the index reads -1 and label3 is empty.
                Assert.Equal(-1, combo.SelectedIndex);
                Assert.Equal("", Find<Label>(form, "label3").Text);
                Assert.Equal("-1", Find<Label>(form, "Label2").Text);
            }
        }
    }
}
