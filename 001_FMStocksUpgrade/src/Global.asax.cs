/*
 * ASP.NET binds these handlers by name, so each event reaches an empty body and the default
 * pipeline behavior is left unchanged.
 */
using System;
using System.Web;
using System.Web.SessionState;

namespace FMStocksUpgrade
{
    public partial class Global : System.Web.HttpApplication
    {
        /// <summary>
        /// ASP.NET can create several pooled instances of this class, so this setup runs once per
        /// instance.
        /// </summary>
        public Global()
        {
            this.InitializeComponent();
        }

        public void Application_Start(System.Object sender, System.EventArgs e)
        {
        }

        public void Session_Start(Object sender, EventArgs e)
        {
        }

        public void Application_BeginRequest(Object sender, EventArgs e)
        {

        }

        public void Application_AuthenticateRequest(Object sender, EventArgs e)
        {
        }

        /// <summary>
        /// Nothing is cleared here, so unhandled exceptions fall through to ASP.NET's default error
        /// handling.
        /// </summary>
        public void Application_Error(Object sender, EventArgs e)
        {
        }

        /// <summary>
        /// Raised only for in-process session state.
        /// </summary>
        public void Session_End(Object sender, EventArgs e)
        {
        }

        public void Application_End(Object sender, EventArgs e)
        {
        }
    }
}
