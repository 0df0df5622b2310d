namespace Microsoft.ManagementConsole.VistaNET {
    public class VNSystem {

        private string m_host;

        public VNSystem(string host) {
            // A null or empty host falls back to "localhost".
            m_host = string.IsNullOrEmpty(host) ? "localhost" : host;
        }

        public void Refresh() {

        }
    }
}
