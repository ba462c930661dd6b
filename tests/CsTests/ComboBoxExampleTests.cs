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
                Find<ComboBox>(form, "ComboBox1").SelectedIndex = 2;
                Assert.Equal("Item 3", Find<Label>(form, "label3").Text);
                Assert.Equal("2", Find<Label>(form, "Label2").Text);
            }
        }
    }
}
