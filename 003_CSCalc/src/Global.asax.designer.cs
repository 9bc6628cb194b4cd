namespace CS_Calc
{
	public partial class Global
	{
		#region Component Designer generated code
		/// <summary>
		/// Required by the Component Designer.
		/// </summary>
		private System.ComponentModel.IContainer components = null;

		/// <summary>
		/// Required by the Component Designer; do not modify it using the code editor.
		/// </summary>
		private void InitializeComponent()
		{
			this.components = new System.ComponentModel.Container();
		}
		#endregion
	}
}
