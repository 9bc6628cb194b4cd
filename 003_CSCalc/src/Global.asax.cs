/*
 * Application class whose handlers for start, end, sessions, requests, authentication and errors
 * are all empty, so it adds nothing beyond the constructor's InitializeComponent call.
 */
using System;
using System.Web;
using System.Web.SessionState;

namespace CS_Calc
{
	public partial class Global : System.Web.HttpApplication
	{
		public Global()
		{
			InitializeComponent();
		}	
		
		/// <summary>
		/// ASP.NET binds these handlers by their Application_ and Session_ names, so renaming one
		/// quietly detaches it.
		/// </summary>
		public void Application_Start(Object sender, EventArgs e)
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

		public void Application_Error(Object sender, EventArgs e)
		{

		}

		public void Session_End(Object sender, EventArgs e)
		{

		}

		public void Application_End(Object sender, EventArgs e)
		{

		}
		
	}
}
