using TrafficAnalyser.Registry;
using Xunit;

namespace VALREVEX.Tests.Analyser
{
    public class RegistryTests
    {
        /// <summary>
        /// The main window stores its bounds and state on closing and reads them back on loading
        /// (HKCU\Software\ExampleVendor\TrafficAnalyser\Position); doubles go through the registry as text.
        /// </summary>
        [Fact]
        public void MainUI_WindowPosition_IsStoredAndRestored()
        {
            double top = MainUI.Top, left = MainUI.Left, width = MainUI.Width, height = MainUI.Height;
            int state = MainUI.WindowState;
            try
            {
                MainUI.Top = 120.5;
                MainUI.Left = 30.25;
                MainUI.Width = 1024;
                MainUI.Height = 700;
                MainUI.WindowState = 2;

                Assert.Equal(new[] { 120.5, 30.25, 1024, 700 }, new[] { MainUI.Top, MainUI.Left, MainUI.Width, MainUI.Height });
                Assert.Equal(2, MainUI.WindowState);
            }
            finally
            {
                MainUI.Top = top;
                MainUI.Left = left;
                MainUI.Width = width;
                MainUI.Height = height;
                MainUI.WindowState = state;
            }
        }

        [Fact]
        public void ReportSpecificView_ColumnIsVisibleUntilHiddenForThatReport()
        {
            var view = new ReportSpecificView("RegistryTestsReport");
            var other = new ReportSpecificView("RegistryTestsOtherReport");

            view.SetColumnVisibility("Node 1", false);

            Assert.False(view.GetColumnVisibility("Node 1"));
            Assert.True(view.GetColumnVisibility("Node 2"));
            Assert.True(other.GetColumnVisibility("Node 1"));
            view.SetColumnVisibility("Node 1", true);
        }
    }
}
