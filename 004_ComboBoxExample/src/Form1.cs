/*
 * Handles the form's controls. A change of selection in the combo box copies its text and index
 * into two labels. The buttons add the text box's entry and select it, switch the box between
 * editable and list-only styles, or clear the selection.
 */
using System;
using System.Windows.Forms;

namespace ComboBoxExample
{
    public partial class Form1
    {
        public Form1()
        {
            InitializeComponent();
        }

        private void ComboBox1_SelectedIndexChanged(object sender, EventArgs e)
        {
            label3.Text = ComboBox1.Text;
            Label2.Text = ComboBox1.SelectedIndex.ToString();
        }

        private void Button1_Click(object sender, EventArgs e)
        {
            ComboBox1.Items.Add(TextBox1.Text);
            // Add appends to this unsorted list, so Count - 1 is the new item's index. Selecting
            // it raises SelectedIndexChanged, which refreshes both labels.
            ComboBox1.SelectedIndex = ComboBox1.Items.Count - 1;
        }

        private void Button2_Click(object sender, EventArgs e)
        {
            ComboBox1.DropDownStyle = ComboBoxStyle.DropDown;
        }

        private void Button3_Click(object sender, EventArgs e)
        {
            ComboBox1.DropDownStyle = ComboBoxStyle.DropDownList;
        }

        private void Button5_Click(object sender, EventArgs e)
        {
            ComboBox1.SelectedIndex = -1;
        }
    }
}
