/*
 * Lets the user add, edit and delete rows of ListView1. The top three text boxes supply a new row,
 * selecting a row copies its three columns into the lower edit boxes, and Edit or Delete then act
 * on that selected row. The designer part attaches these handlers in its control property setters.
 */
using global::System;
using global::System.Collections.Generic;
using global::System.ComponentModel;
using global::System.Drawing;
using global::System.Text;
using global::System.Windows.Forms;

namespace ListViewExample
{
    public partial class Form1 : Form
    {
        public Form1()
        {
            InitializeComponent();
        }

        private void Button3_Click(object sender, EventArgs e)
        {
            ListViewItem NewRow;
            NewRow = new ListViewItem();
            // The item's Text becomes SubItems[0], so the two added subitems fill columns 2 and 3.
            NewRow.Text = TextBox1.Text;
            NewRow.SubItems.Add(TextBox2.Text);
            NewRow.SubItems.Add(TextBox3.Text);
            // Index 6 in imageList1, whose key is "drive_key.png".
            NewRow.ImageIndex = 6;
            ListView1.Items.Add(NewRow);
        }

        private void Button1_Click(object sender, EventArgs e)
        {
            // Make sure a row is selected.
            if (ListView1.SelectedItems.Count != 0)
            {
                // ListView1 has MultiSelect set to false, so the first selected item is the only
                // one.
                var SelectedRow = ListView1.SelectedItems[0];
                // Replace the values with the edited ones
                SelectedRow.SubItems[0].Text = TextBox4.Text;
                SelectedRow.SubItems[1].Text = TextBox5.Text;
                SelectedRow.SubItems[2].Text = TextBox6.Text;
            }
        }

        private void ListView1_SelectedIndexChanged(object sender, EventArgs e)
        {
            // Make sure a row is selected.
            if (ListView1.SelectedItems.Count != 0)
            {
                var SelectedRow = ListView1.SelectedItems[0];
                // Designer rows and rows added by Button3 all have three columns, so indices 0 to
                // 2 exist. If the selection is cleared, the boxes keep their last values.
                TextBox4.Text = SelectedRow.SubItems[0].Text;
                TextBox5.Text = SelectedRow.SubItems[1].Text;
                TextBox6.Text = SelectedRow.SubItems[2].Text;
                TextBox4.Focus();
            }
        }

        private void Button5_Click(object sender, EventArgs e)
        {
            // Make sure a row is selected.
            if (ListView1.SelectedItems.Count != 0)
            {
                var SelectedRow = ListView1.SelectedItems[0];
                // Remove the selected item from the ListView.
                SelectedRow.Remove();
                // Empties the edit boxes so they no longer show the removed row.
                TextBox4.Clear();
                TextBox5.Clear();
                TextBox6.Clear();
            }
        }
    }
}
