/*
 * Child window for entering a material record. The constructor loads products into ccbProname;
 * btnAdd_Click checks the fields in order and focuses the first empty one. It then packs them into
 * an eleven-slot string array, laid out by the unit selection, and sends it to InsertMarterial.
 * The add button stays disabled until that call completes, and a successful insert clears only the
 * quantity, count and remark fields for the next entry.
 */
using System;
using System.Linq;
using System.Windows;
using System.Windows.Controls;
using System.Windows.Media.Animation;
using Materials.Web;

namespace Materials
{
    public partial class cwINadd : ChildWindow
    {
        public cwINadd()
        {
            InitializeComponent();
            bindPro();
        }

        public void bindPro()
        {
            DS_Materials ds = new DS_Materials();

            // The combo box is bound only after the load completes, and the first product is
            // preselected if any exist.
            ds.Load<products>(ds.GetProductsQuery()).Completed += (ss, ee) =>
            {
                ccbProname.ItemsSource = ds.products.ToList();
                ccbProname.DisplayMemberPath = "proname";

                if (ccbProname.Items.Count > 0) ccbProname.SelectedIndex = 0;
            };
        }

        private void cbbUnit_LostFocus(object sender, RoutedEventArgs e)
        {
            // Index 0 gives the count caption and any other index the weight caption, matching the
            // branch in btnAdd_Click.
            if (cbbUnit.SelectedIndex == 0) lblCount.Content = "数量：";
            else lblCount.Content = "重量：";
        }

        private void btnAdd_Click(object sender, RoutedEventArgs e)
        {
            if (txtCon.Text.Trim().Length == 0)
            {
                txtCon.Focus();
            }
            else if (dpDT.Text.Trim().Length == 0)
            {
                dpDT.Focus();
            }
            else if (txtNum.Text.Trim().Length == 0)
            {
                txtNum.Focus();
            }
            else if (txtSno.Text.Trim().Length == 0)
            {
                txtSno.Focus();
            }
            else if (txtQuint.Text.Trim().Length == 0)
            {
                txtQuint.Focus();
            }
            else if (txtCount.Text=="0")
            {
                txtCount.Focus();
            }
            else if (ccbProname.SelectedIndex == -1)
            {
                MessageBox.Show("请添加物料!");
            }
            else
            {
                // Slot order: txtSno, txtCon, date as yyyy-MM-dd, txtNum, product name, four
                // unit-dependent slots, txtRemark, txtSum; InsertMarterial reads them by position.
                string[] duty = new string[11];

                duty[0] = txtSno.Text.Trim();
                duty[1] = txtCon.Text.Trim();
                duty[2] = dpDT.SelectedDate.Value.ToString("yyyy-MM-dd");
                duty[3] = txtNum.Text.Trim();
                duty[4] = (ccbProname.SelectedItem as products).proname;

                // Index 0 puts quantity and count in slots 5 and 6 and "" and "0" in 7 and 8;
                // otherwise the pair moves to 7 and 8. E.g. txtQuint "5", txtCount "12" with index
                // 1 gives "", "0", "5", "12".
                if (cbbUnit.SelectedIndex == 0)
                {
                    duty[5] = txtQuint.Text.Trim();
                    duty[6] = txtCount.Text.Trim();
                    duty[7] = "";
                    duty[8] = "0";
                }
                else
                {
                    duty[5] = "";
                    duty[6] = "0";
                    duty[7] = txtQuint.Text.Trim();
                    duty[8] = txtCount.Text.Trim();
                }
                duty[9] = txtRemark.Text;
                duty[10] = txtSum.Text;

                //InsertMarterial
                DS_Materials ds = new DS_Materials();
                this.btnAdd.IsEnabled = false;

                ds.InsertMarterial(duty, ee =>
                {
                    if (ee.Error != null)
                    {
                        MessageBox.Show(ee.Error.Message);
                        ee.MarkErrorAsHandled();
                        return;
                    }

                    if (ee.Value)
                    {
                        MessageBox.Show("添加成功!");
                        txtQuint.Text = "";
                        txtCount.Text = "0";
                        txtRemark.Text = "";
                        // txtSum is reset to a fixed default text, unlike btnClear_Click, which
                        // empties it.
                        txtSum.Text = "直接进口";
                    }
                    else
                        MessageBox.Show("添加失败!");

                }, null).Completed += (ss, ee) =>
                {
                    this.btnAdd.IsEnabled = true;
                };
            }
        }

        private void btnClear_Click(object sender, RoutedEventArgs e)
        {
            txtNum.Text = "";
            txtCon.Text = "";
            dpDT.Text = "";
            txtSno.Text = "";
            txtQuint.Text = "";
            txtCount.Text = "0";
            txtRemark.Text = "";
            txtSum.Text = "";
        }

        private void txtCount_LostFocus(object sender, RoutedEventArgs e)
        {
            // Blank becomes "0"; parseable text is rewritten in the double's default form, e.g.
            // "007.50" becomes "7.5" where '.' is the decimal separator, and unparseable text
            // resets to "0" with focus returned.
            if (txtCount.Text.Trim().Length == 0) txtCount.Text = "0";
            try
            {
                double d = Convert.ToDouble(txtCount.Text.Trim());
                txtCount.Text = d.ToString();
            }
            catch
            {
                txtCount.Focus();
                txtCount.Text = "0";
            }
        }
    }
}
