using System;
using Comm;
using CompoWay;

// The serial library for a caller: lists the COM ports, saves and reloads the port parameters
// as XML, opens COM1 and asks the unit for its information strings (command 0501).
class Program
{
	static int Main()
	{
		Console.WriteLine("COM ports: " + string.Join(", ", Array.ConvertAll(ComCtrlBase.EnumComPort(), n => "COM" + n)));

		Com com = new Com();
		com.Param.PortNo = 1;
		com.Param.UnitNo = 0;
		com.SaveParam("example.xml");
		com.LoadParam("example.xml");
		Console.WriteLine("Parameters reloaded from example.xml: COM{0}, {1} baud, unit {2}", com.Param.PortNo, com.Param.Baud, com.Param.UnitNo);

		if (com.Open() != 0) {
			Console.WriteLine("COM1 could not be opened");
			return 1;
		}
		com.ClearBuffer();
		com.SendMsg(new SEND_FRAME(com.Param.UnitNo.ToString("D2"), "00", "0", "0501", ""));
		RECV_FRAME reply = new RECV_FRAME();
		int res = com.RecvMsg(ref reply);
		com.Close();
		Console.WriteLine("Reply ({0}): node {1}, end code {2}, command {3}, data \"{4}\"", res, reply.node, reply.end_code, reply.command, reply.data);
		return res > 0 ? 0 : 1;
	}
}
