/*
 * Shows the running program's version in a dialog and opens its email and web links through the
 * shell, closing the dialog when a link opens.
 */
using System;
using System.Reflection;
using System.Windows;
using System.Diagnostics;

namespace TrafficAnalyser
{
    /// <summary>
    /// Interaction logic for About.xaml
    /// </summary>
    public partial class About : Window
    {
        public About()
        {
            InitializeComponent();
            try
            {
                // Any failure while reading the entry assembly's version leaves the label showing
                // "Unknown" instead.
                Version v = Assembly.GetEntryAssembly().GetName().Version;
                lblVersion.Content = v.ToString();
            }
            catch (Exception)
            { lblVersion.Content = "Unknown"; }
        }

        private void lblEmail_Click(object sender, RoutedEventArgs e)
        {
            try
            {
                // A subject containing the displayed version text is appended to the link target
                // before it is started, so a failed version lookup sends "Unknown" as the version.
                Process.Start(lblEmail.NavigateUri + "?subject=Traffic Analyzer: " + lblVersion.Content + ".");
                Close();
            }
            catch(Exception ex)
            {
                MessageBox.Show("Cannot send email: " + ex.Message);
            }
        }

        private void lblWeb_Click(object sender, RoutedEventArgs e)
        {
            try
            {
                Process.Start(lblWeb.NavigateUri.ToString());
                Close();
            }
            catch (Exception ex)
            {
                MessageBox.Show("Cannot open webpage: " + ex.Message);
            }
        }
    }
}
