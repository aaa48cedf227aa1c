namespace FMStocksInline {
    public partial class Global {
        private global::System.ComponentModel.IContainer components = null;

        #region Web Form Designer generated code
        /// <summary>
        /// Required method for Designer support - do not modify
        /// the contents of this method with the code editor.
        /// </summary>
        private void InitializeComponent() {
            this.components = new global::System.ComponentModel.Container();
        }
        #endregion
    }
}
