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
			CallControl("SetVisibleCore", value);
		}

		/// <summary>
		/// Runs Control's own CreateHandle, which Mono's AxHost replaces with a throw. A form asks
		/// for its controls' handles when the Alt key changes its keyboard cues.
		/// </summary>
		protected override void CreateHandle()
		{
			CallControl("CreateHandle");
		}

		/// <summary>
		/// Claims no character, as Control's own ProcessMnemonic does, which Mono's AxHost replaces
		/// with a throw. A form offers each typed character to its controls as a mnemonic.
		/// </summary>
		protected override bool ProcessMnemonic(char charCode)
		{
			return false;
		}

		/// <summary>
		/// Calls Control's own method of that name on this control, passing over any override.
		/// </summary>
		private void CallControl(string name, params object[] arguments)
		{
			MethodInfo core = typeof(Control).GetMethod(name, BindingFlags.Instance | BindingFlags.NonPublic);
			Type[] types = new Type[] { typeof(Control) }.Concat(core.GetParameters().Select(parameter => parameter.ParameterType)).ToArray();
			DynamicMethod call = new DynamicMethod(name, null, types, typeof(Control), true);
			ILGenerator il = call.GetILGenerator();
			for (int index = 0; index < types.Length; index++)
			{
				il.Emit(OpCodes.Ldarg, (short)index);
			}
			il.Emit(OpCodes.Call, core);
			il.Emit(OpCodes.Ret);
			call.Invoke(null, new object[] { this }.Concat(arguments).ToArray());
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
