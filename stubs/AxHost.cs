// Stand-in for the ActiveX hosting that Mono's WinForms leaves unimplemented (see README). It
// places the hidden control as a plain Control and, at EndInit, creates the control registered
// under the CLSID given to the constructor: here, the class compiled in beside it whose Guid is
// that CLSID. It advises no event sink, so the control raises no events.
namespace AxBICPLib
{
	using System;
	using System.ComponentModel;
	using System.Linq;
	using System.Reflection;
	using System.Reflection.Emit;
	using System.Runtime.Remoting.Proxies;
	using System.Windows.Forms;

	public abstract class AxHost : System.Windows.Forms.AxHost, ISupportInitialize
	{
		private readonly Guid clsid;
		private object instance;

		protected AxHost(string clsid) : base(clsid)
		{
			this.clsid = new Guid(clsid);
		}

		/// <summary>
		/// Runs Control's own SetVisibleCore, which Mono's AxHost replaces with a throw.
		/// </summary>
		protected override void SetVisibleCore(bool value)
		{
			MethodInfo core = typeof(Control).GetMethod("SetVisibleCore", BindingFlags.Instance | BindingFlags.NonPublic);
			DynamicMethod call = new DynamicMethod("SetVisibleCore", null, new Type[] { typeof(Control), typeof(bool) }, typeof(Control), true);
			ILGenerator il = call.GetILGenerator();
			il.Emit(OpCodes.Ldarg_0);
			il.Emit(OpCodes.Ldarg_1);
			il.Emit(OpCodes.Call, core);
			il.Emit(OpCodes.Ret);
			call.Invoke(null, new object[] { this, value });
		}

		void ISupportInitialize.EndInit()
		{
			Type registered = GetType().Assembly.GetTypes().First(type => type.IsClass && type.GUID == clsid);
			instance = Activator.CreateInstance(registered);
			RealProxy proxy = instance as RealProxy;
			if (proxy != null)
			{
				instance = proxy.GetTransparentProxy();
			}
			AttachInterfaces();
		}

		public new object GetOcx()
		{
			return instance;
		}
	}
}
