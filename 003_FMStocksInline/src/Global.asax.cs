/*
 * Hooks the web application's lifecycle events, which ASP.NET binds to these handlers by method
 * name; every handler is empty, so each event passes without effect.
 */
namespace FMStocksInline {
    public partial class Global : global::System.Web.HttpApplication {
        public Global() {
            // Runs the partial class's setup code once per application instance.
            this.InitializeComponent();
        }

        public void Application_Start(object sender, global::System.EventArgs e) {
        }

        public void Session_Start(object sender, global::System.EventArgs e) {
        }

        public void Application_BeginRequest(object sender, global::System.EventArgs e) {
        }

        public void Application_AuthenticateRequest(object sender, global::System.EventArgs e) {
        }

        /// <summary>
        /// Left empty, unhandled errors keep ASP.NET's default handling.
        /// </summary>
        public void Application_Error(object sender, global::System.EventArgs e) {
        }

        public void Session_End(object sender, global::System.EventArgs e) {
        }

        public void Application_End(object sender, global::System.EventArgs e) {
        }
    }
}
