/*
 * Password-change form that requires a trimmed user ID of at least three characters and a
 * non-empty password. It then calls ModifyPwd on a new DS_Materials context and shows the error or
 * the boolean result in a message box. Its other button returns the parent StackPanel to a new
 * Login control.
 */
using System;
using System.Windows;
using System.Windows.Controls;
using System.Windows.Ink;
using System.Windows.Media.Animation;
using Materials.Web;

namespace Materials
{
    public partial class cpw : UserControl
    {
        public cpw()
        {
            InitializeComponent();
        }

        private void btnClear_Click(object sender, RoutedEventArgs e)
        {
            txtPWD.Password = "";
            txtUserID.Text = "";
            txtUserID.Focus();
        }

        private void btnLogin_Click(object sender, RoutedEventArgs e)
        {
            loginForm();
        }

        public void loginForm()
        {
            // For example, " ab " trims to two characters and is rejected.
            if (!(txtUserID.Text.Trim().Length > 2))
            {
                txtUserID.Focus();
                MessageBox.Show("用户名长度至少3位!");
            }
            else if (txtPWD.Password.Length < 1)
            {
                txtPWD.Focus();
                MessageBox.Show("密码长度至少1位!");
            }
            else
            {
                DS_Materials ds = new DS_Materials();

                ds.ModifyPwd(txtUserID.Text.Trim(), txtPWD.Password, ee =>
                {
                    if (ee.HasError)
                    {
                        MessageBox.Show(ee.Error.Message);
                        // Marking the error handled keeps the domain context from rethrowing it as
                        // an unhandled exception.
                        ee.MarkErrorAsHandled();
                        return;
                    }

                    if (ee.Value)
                    {
                        MessageBox.Show("修改成功!");
                    }
                    else
                    {
                        MessageBox.Show("修改失败!");
                    }
                }, null);
            }
        }

        private void btnCwp_Click(object sender, RoutedEventArgs e)
        {
            StackPanel sp = (this.Parent) as StackPanel;

            // Does nothing unless the parent is a StackPanel.
            if (sp == null) return;

            sp.Children.Clear();
            sp.Children.Add(new Login());
        }
    }
}
