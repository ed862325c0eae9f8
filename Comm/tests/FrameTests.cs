/*
 * Checks the CompoWay frame classes and the ComCtrlBase byte helpers against frames built by hand.
 * Frame wraps the text in STX and ETX and appends a BCC computed over the text and ETX, not over
 * STX.
 */
using System;
using System.Text;
using Comm;
using CompoWay;
using Xunit;

public class FrameTests
{
	static byte[] Frame(string text)
	{
		byte[] body = Encoding.ASCII.GetBytes(text + "\u0003");
		return ComCtrlBase.PackBytes(new byte[] { 2 }, body, new byte[] { ComCtrlBase.CalcBCC(body, 0, body.Length) });
	}

	[Fact]
	public void SendFrameHoldsTheFieldsBetweenStxAndEtxAndTheirBcc()
	{
		SEND_FRAME frame = new SEND_FRAME("05", "00", "0", "0101", "81F000000006");
		byte[] bytes = frame.GetBytes();
		// The fields are joined with no separators: 05, 00, 0, 0101 and 81F000000006 give
		// 05000010181F000000006.
		Assert.Equal(Frame("05000010181F000000006"), bytes);
		Assert.Equal(bytes[bytes.Length - 1], frame.bcc_code);
	}

	[Fact]
	public void ReplyIsSplitIntoItsFieldsAndADataFieldStartingWithTheResponseCode()
	{
		RECV_FRAME reply = new RECV_FRAME();
		// The 22 characters split as node 05, two characters 00, end code 00, command 0101, and
		// the last twelve as data.
		Assert.Equal(0, reply.SetBytes(Frame("050000010100000001002A")));
		Assert.Equal("05", reply.node);
		Assert.Equal("00", reply.end_code);
		Assert.Equal("0101", reply.command);
		Assert.Equal("00000001002A", reply.data);
	}

	[Fact]
	public void ReplyWithANonzeroEndCodeCarriesNoCommandOrData()
	{
		RECV_FRAME reply = new RECV_FRAME();
		// Because the end code 0F is not 00, the characters after it are not parsed.
		Assert.Equal(0, reply.SetBytes(Frame("05000F01010000")));
		Assert.Equal("0F", reply.end_code);
		Assert.Equal("", reply.command);
		Assert.Equal("", reply.data);
	}

	[Fact]
	public void ReplyThatIsTooShortOrLacksStxIsRefused()
	{
		Assert.Equal(-1, new RECV_FRAME().SetBytes(new byte[] { 2, 0x30, 3 }));
		byte[] noStx = Frame("050000010100000001002A");
		noStx[0] = 0x30;
		Assert.Equal(-1, new RECV_FRAME().SetBytes(noStx));
	}

	[Fact]
	public void CheckSumAndHexHelpers()
	{
		// Pairs 0xFF + 0xA4 sum to 0x1A3, which gives 0x5C.
		Assert.Equal(0x5C, ComCtrlBase.CalcCheckSum(Encoding.ASCII.GetBytes("xxFFA4"), 2, 4));
		// Starting at index 1 skips the leading 0, so the four characters read are 7FFF.
		Assert.Equal(0x7FFF, ComCtrlBase.AscHexToInt(Encoding.ASCII.GetBytes("07FFF"), 1, 4));
		Assert.Throws<FormatException>(() => ComCtrlBase.AscHexToInt(Encoding.ASCII.GetBytes("0x1F"), 0, 4));
	}
}
