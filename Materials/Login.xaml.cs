/*
 * Login form that checks the user ID and password, calls CheckLoginUser on a new DS_Materials
 * context, and on success replaces the parent StackPanel's children with a new main control. The
 * operation callback stores the result in isLogin and the Completed handler reads it to choose
 * navigation. Another button swaps the panel to cpw.
 */
using System;
using System.Windows;
using System.Windows.Controls;
using System.Windows.Ink;
using System.Windows.Input;
using System.Windows.Media.Animation;
using Materials.Web;

namespace Materials
{
    public partial class Login : UserControl
    {
        /// <summary>
        /// Written by the CheckLoginUser callback and read in the Completed handler.
        /// </summary>
        public bool isLogin = false;

        public Login()
        {
            InitializeComponent();
        }

        public void loginForm()
        {
            // The trimmed ID must have at least two characters; otherwise focus moves there with
            // no message.
            if (!(txtUserID.Text.Trim().Length > 1))
            {
                txtUserID.Focus();
            }
            else if (txtPWD.Password.Length < 1)
            {
                txtPWD.Focus();
            }
            else
            {
                // Blocks repeat submissions until the Completed handler re-enables it.
                btnLogin.IsEnabled = false;

                DS_Materials ds = new DS_Materials();

                ds.CheckLoginUser(txtUserID.Text.Trim(), txtPWD.Password, ee =>
                {
                    if (ee.HasError)
                    {
                        MessageBox.Show(ee.Error.Message);
                        ee.MarkErrorAsHandled();
                        return;
                    }

                    isLogin = ee.Value;
                }, null).Completed += (ss, ee) =>
                {
                    btnLogin.IsEnabled = true;

                    if (isLogin)
                    {
                        StackPanel sp = (this.Parent) as StackPanel;

                        // Navigation only happens when this control sits directly in a StackPanel.
                        if (sp == null) return;

                        // Clearing also removes this Login control, so the panel shows only the
                        // new page.
                        sp.Children.Clear();
                        sp.Children.Add(new main());
                    }
                    else
                    {
                        MessageBox.Show("用户或者密码错误!");
                    }
                };
            }
        }

        private void btnClear_Click(object sender, RoutedEventArgs e)
        {
            txtUserID.Text = "";
            txtPWD.Password = "";
            txtUserID.Focus();
        }

        private void btnLogin_Click(object sender, RoutedEventArgs e)
        {
            loginForm();
        }

        private void txtPWD_KeyDown(object sender, KeyEventArgs e)
        {
            if (e.Key == Key.Enter)
            {
                // Enter in the password box submits just like the login button.
                loginForm();
            }
        }

        private void btnCwp_Click(object sender, RoutedEventArgs e)
        {
            StackPanel sp = (this.Parent) as StackPanel;

            if (sp == null) return;

            sp.Children.Clear();
            sp.Children.Add(new cpw());
        }
    }
}
