/*
 * Tests the Com class end to end. One test starts the Python unit stub on a temporary link path
 * and exchanges frames with it. The others check Open on a port with no device, the XML parameter
 * round trip and port listing from the registry. StartUnit must run before Open so that COM1
 * already names the link.
 */
using System;
using System.Diagnostics;
using System.IO;
using CompoWay;
using Microsoft.Win32;
using Xunit;

public class ComTests
{
	// Starts stubs/unit.py on a link path and points COM1 at it.
	static Process StartUnit(string link)
	{
		string dir = AppDomain.CurrentDomain.BaseDirectory;
		while (!Directory.Exists(Path.Combine(dir, "stubs"))) dir = Path.GetDirectoryName(dir.TrimEnd('/'));
		string stubs = Path.Combine(dir, "stubs");
		Process unit = Process.Start("python3", string.Format("\"{0}/unit.py\" \"{1}\" \"{0}/unit.txt\" \"{1}.log\"", stubs, link));
		// Polls up to 200 times at 50 ms, about ten seconds, for the stub to create the link, and
		// goes on even if it never appears.
		for (int i = 0; i < 200 && !File.Exists(link); i++) System.Threading.Thread.Sleep(50);
		Environment.SetEnvironmentVariable("COM1", link);
		return unit;
	}

	[Fact]
	public void SendsAFrameAndReceivesTheUnitsReply()
	{
		string link = Path.Combine(Path.GetTempPath(), "comtest-" + Guid.NewGuid().ToString("N"));
		Process unit = StartUnit(link);
		try {
			Com com = new Com();
			// No PortNo is set, so this Open relies on the default port being 1, the port whose
			// variable StartUnit set.
			Assert.Equal(0, com.Open());
			com.ClearBuffer();
			Assert.Equal(0, com.SendMsg(new SEND_FRAME("00", "00", "0", "0601", "")));
			RECV_FRAME reply = new RECV_FRAME();
			Assert.True(com.RecvMsg(ref reply) > 0);
			Assert.Equal("0000060800010000", reply.data);
			// A frame for another unit number gets no answer: the read times out.
			com.SendMsg(new SEND_FRAME("09", "00", "0", "0601", ""));
			Assert.Equal(-2, com.RecvMsg(ref reply));
			// A second Open while the port is held is refused.
			Assert.Equal(-1, com.Open());
			Assert.Equal(0, com.Close());
		} finally {
			// Kills the stub and removes the link and its log even when an assertion above fails.
			unit.Kill();
			unit.WaitForExit();
			File.Delete(link);
			File.Delete(link + ".log");
		}
	}

	[Fact]
	public void OpenFailsWhenThePortHasNoDevice()
	{
		Environment.SetEnvironmentVariable("COM7", null);
		Com com = new Com();
		com.Param.PortNo = 7;
		Assert.Equal(-1, com.Open());
		Assert.Equal(0, com.Close());
	}

	[Fact]
	public void ParametersAreSavedAndLoadedAsXmlWithTheCompoWayFields()
	{
		string file = Path.GetTempFileName();
		Com com = new Com();
		com.Param.PortNo = 4;
		com.Param.Baud = 4800;
		com.Param.UnitNo = 12;
		com.Param.Title = "line 2";
		Assert.Equal(0, com.SaveParam(file));
		Com other = new Com();
		Assert.Equal(0, other.LoadParam(file));
		Assert.Equal(4, other.Param.PortNo);
		Assert.Equal(4800, other.Param.Baud);
		Assert.Equal(12, other.Param.UnitNo);
		Assert.Equal("line 2", other.Param.Title);
		File.Delete(file);
		Assert.Equal(-1, other.LoadParam(file));
	}

	[Fact]
	public void ComPortsAreListedFromTheRegistryInNumberOrder()
	{
		using (RegistryKey key = Registry.LocalMachine.CreateSubKey("HARDWARE\\DEVICEMAP\\SERIALCOMM")) {
			key.SetValue("\\Device\\Serial10", "COM10");
			key.SetValue("\\Device\\Serial2", "COM2");
			try {
				int[] ports = Comm.ComCtrlBase.EnumComPort();
				// As text, COM10 sorts before COM2, so finding port 2 first shows the list is
				// ordered by number.
				Assert.True(Array.IndexOf(ports, 2) < Array.IndexOf(ports, 10) && Array.IndexOf(ports, 2) >= 0);
			} finally {
				key.DeleteValue("\\Device\\Serial10");
				key.DeleteValue("\\Device\\Serial2");
			}
		}
	}
}
