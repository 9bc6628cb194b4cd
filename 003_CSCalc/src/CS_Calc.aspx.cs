/*
 * Web Forms page whose constructor subscribes its own Init and Load handlers. Init runs the empty
 * InitializeComponent, and Load does nothing.
 */
using System;
using System.ComponentModel;
using System.Web;
using System.Web.SessionState;
using System.Web.UI;
using System.Web.UI.WebControls;
using System.Web.UI.HtmlControls;

namespace CS_Calc
{
	public class CS_Calc : System.Web.UI.Page
	{
		public CS_Calc()
		{
			// Subscribing in the constructor happens before the page lifecycle begins, so both
			// handlers run on every request for this page.
			Page.Init += new System.EventHandler(Page_Init);
			Page.Load += new System.EventHandler(Page_Load);
		}
		private void InitializeComponent()
		{    
		}
		#region Web Form Designer generated code
		private void Page_Init(object sender, EventArgs e)
		{
			InitializeComponent();
		}
		#endregion

		private void Page_Load(object sender, System.EventArgs e)
		{
		}
	}
}
