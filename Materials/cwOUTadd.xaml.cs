/*
 * Records an outgoing material entry. On construction it loads the product list from the domain
 * service into the product combo box. On add it validates the form, packs the fields into an
 * eleven-slot string array and sends it to the service. The unit combo box decides whether the
 * entered amount is filed as a count or as a weight.
 */
using System;
using System.Windows;
using System.Windows.Controls;
using System.Windows.Ink;
using System.Windows.Media.Animation;
using System.Linq;
using System.ServiceModel.DomainServices.Client;
using Materials.Web;

namespace Materials
{
    public partial class cwOUTadd : ChildWindow
    {
        public cwOUTadd()
        {
            InitializeComponent();
            bindPro();
        }

        /// <summary>
        /// 绑定物料信息
        /// </summary>
        public void bindPro()
        {
            DS_Materials ds = new DS_Materials();
            // The load is asynchronous and the combo box is filled only in Completed, so until
            // then no product is selected and btnAdd_Click shows the add-material message.
            ds.Load(ds.GetProductsQuery()).Completed += (ss, ee) =>
            {
                ccbProname.ItemsSource = ds.products.ToList();
                ccbProname.DisplayMemberPath = "proname";
                // The first product is preselected only when the list is non-empty.
                if (ccbProname.Items.Count > 0)
                    ccbProname.SelectedIndex = 0;
            };
        }

        //清空表单
        private void btnClear_Click(object sender, RoutedEventArgs e)
        {
            txtNum.Text = "";
            txtCon.Text = "";
            dpDT.Text = "";
            txtPm.Text = "";
            txtQuint.Text = "";
            // The count resets to "0" rather than empty because btnAdd_Click treats exactly "0" as
            // not filled in.
            txtCount.Text = "0";
            txtRemark.Text = "";
            txtSum.Text = "";
        }

        private void cbbUnit_LostFocus(object sender, RoutedEventArgs e)
        {
            // The label follows the unit choice only when the combo box loses focus; index 0 means
            // count, any other index means weight.
            if (cbbUnit.SelectedIndex == 0) lblCount.Content = "数量：";
            else lblCount.Content = "重量：";
        }

        private void txtCount_LostFocus(object sender, RoutedEventArgs e)
        {
            if (txtCount.Text.Trim().Length == 0)
                txtCount.Text = "0";
            try
            {
                double r = Convert.ToDouble(txtCount.Text.Trim());
                txtCount.Text = r.ToString();
            }
            catch
            {
                txtCount.Focus();
                txtCount.Text = "0";
            }
        }

        //添加
        private void btnAdd_Click(object sender, RoutedEventArgs e)
        {
            if (txtCon.Text.Trim().Length == 0)
                txtCon.Focus();
            else if (dpDT.Text.Trim().Length == 0)
                dpDT.Focus();
            else if (txtNum.Text.Trim().Length == 0)
                txtNum.Focus();
            else if (txtQuint.Text.Trim().Length == 0)
                txtQuint.Focus();
            else if (txtCount.Text == "0")
                txtCount.Focus();
            else if(ccbProname.SelectedIndex==-1)
                MessageBox.Show("请添加物料!");
            else
            {
                string[] param = new string[11];
                param[0] = this.txtPm.Text.Trim();
                param[1] = this.txtCon.Text.Trim();
                param[2] = this.dpDT.SelectedDate.Value.ToString("yyyy-MM-dd");
                param[3] = this.txtNum.Text.Trim();
                param[4] = (this.ccbProname.SelectedItem as products).proname;
                // With index 0 the amount goes to slots 5 and 6 and the weight slots 7 and 8 get
                // "" and "0". Otherwise the pairs are swapped, so the service always receives both
                // pairs in fixed positions.
                if (cbbUnit.SelectedIndex == 0)
                {
                    param[5] = this.txtQuint.Text.Trim();
                    param[6] = this.txtCount.Text.Trim();
                    param[7] = "";
                    param[8] = "0";
                }
                else
                {
                    param[5] = "";
                    param[6] = "0";
                    param[7] = this.txtQuint.Text.Trim();
                    param[8] = this.txtCount.Text.Trim();
                }
                param[9] = this.txtRemark.Text;
                param[10] = this.txtSum.Text;

                //添加领出记录
                DS_Materials ds_Materials = new DS_Materials();
                // The button stays disabled until Completed fires, which happens after success and
                // failure alike.
                this.btnAdd.IsEnabled = false;
                var i = ds_Materials.InsertOutMarterial(param,
                    delegate(InvokeOperation<bool> ee)
                    {
                        if (ee.Error != null)
                        {
                            MessageBox.Show(ee.Error.Message);
                            // Marking the error handled stops the failed operation from being
                            // raised as an unhandled exception.
                            ee.MarkErrorAsHandled();
                        }
                        else
                        {
                            if (ee.Value)
                            {
                                MessageBox.Show("添加成功!");
                                // After success only the per-item fields are cleared, while
                                // txtCon, dpDT and txtNum keep their values for the next entry.
                                this.txtPm.Text = "";
                                this.txtQuint.Text = "";
                                this.txtCount.Text = "0";
                                this.txtRemark.Text = "";
                                this.txtSum.Text = "";
                            }
                            else
                                MessageBox.Show("添加失败!");
                        }
                    }, null);
                 i.Completed+=delegate(object ss, EventArgs ee)
                {
                    this.btnAdd.IsEnabled = true;
                };
            }
        }
    
    }


}
