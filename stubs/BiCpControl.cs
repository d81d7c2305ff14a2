// Stand-in for the native cover-page control (CLSID 309C7B7C-5141-472B-91A3-783FBE829DEB),
// which is outside code not to be had here (see README). It answers BICPLib._DBiCp by member
// name: only the members that the program calls are written, and any other call answers
// NotSupportedException.
namespace AxBICPLib
{
	using System;
	using System.Reflection;
	using System.Runtime.InteropServices;
	using System.Runtime.Remoting.Messaging;
	using System.Runtime.Remoting.Proxies;

	[Guid("309C7B7C-5141-472B-91A3-783FBE829DEB")]
	public class BiCpControl : RealProxy
	{
		private bool color;

		public BiCpControl() : base(typeof(BICPLib._DBiCp))
		{
		}

		public override IMessage Invoke(IMessage msg)
		{
			IMethodCallMessage call = (IMethodCallMessage)msg;
			MethodInfo member = GetType().GetMethod(call.MethodName, BindingFlags.Instance | BindingFlags.Public | BindingFlags.DeclaredOnly);
			if (member == null)
			{
				return new ReturnMessage(new NotSupportedException(call.MethodName), call);
			}
			try
			{
				return new ReturnMessage(member.Invoke(this, call.Args), null, 0, call.LogicalCallContext, call);
			}
			catch (TargetInvocationException e)
			{
				return new ReturnMessage(e.InnerException, call);
			}
		}

		public void SetColorFlag(bool Color)
		{
			color = Color;
		}
	}
}
