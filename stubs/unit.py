#!/usr/bin/env python3
"""Stand-in for the controller unit, for running and testing DmcpTool without the hardware.

It opens a pseudo-terminal, points LINK (the path that the COMn variable names for the kernel32
stand-in) at its slave side, and answers frames as the unit would:
  request: STX, unit (2 digits), "00", SID, command (4 chars), body, ETX, BCC
  reply:   STX, unit, "00", end code "00", command, response "0000", data, ETX, BCC
BCC is the XOR of every byte after STX up to and including ETX. Frames for another unit number
or with a wrong BCC get no answer. 0101 reads and 0102 writes memory words, 0501 gives the two
information strings, 0601 the six status bytes; any other command (30050001, ...) is
acknowledged with no data. A read or write of an address that the data file does not hold is
refused with response code 1100 and no data. Every frame taken and every answer is logged.

usage: unit.py LINK DATAFILE [LOGFILE]
DATAFILE lines: "unit N", "info "MODEL" "VERSION"", "status B0 B1 B2 B3 B4 B5",
"mem TYPE ADDRESS WORD WORD ..." (hex; the words go to consecutive addresses); # starts a comment.
"""
import os, pty, select, signal, sys, tty

STX, ETX = 2, 3


def load(path):
    unit, mem, status, info = 1, {}, ["00"] * 6, ["", ""]
    for line in open(path, encoding="ascii"):
        f = line.split("#")[0].split()
        if not f:
            continue
        if f[0] == "unit":
            unit = int(f[1])
        elif f[0] == "status":
            status = [b.upper() for b in f[1:7]]
        elif f[0] == "info":
            info = [s.ljust(20)[:20] for s in line.split('"')[1:4:2]]
        elif f[0] == "mem":
            kind, addr = int(f[1], 16), int(f[2], 16)
            for i, word in enumerate(f[3:]):
                mem[(kind, addr + i)] = word.upper()
    return unit, mem, status, info


def bcc(data):
    code = 0
    for b in data:
        code ^= b
    return code


class Unit:
    def __init__(self, datafile, log):
        self.number, self.mem, self.status, self.info = load(datafile)
        self.log = log

    def answer(self, text):
        """text: the frame between STX and ETX; returns the reply's data, False to refuse, or None."""
        node, cmd, body = text[0:2], text[5:9], text[9:]
        if not node.isdigit() or int(node) != self.number:
            return None
        if cmd in ("0101", "0102"):
            kind, addr, count = int(body[0:2], 16), int(body[2:6], 16), int(body[8:12], 16)
            if any((kind, addr + i) not in self.mem for i in range(count)):
                return False
            if cmd == "0101":
                return "".join(self.mem[(kind, addr + i)] for i in range(count))
            for i in range(count):
                self.mem[(kind, addr + i)] = body[12 + 4 * i:16 + 4 * i]
            return ""
        if cmd == "0501":
            return "".join(self.info)
        if cmd == "0601":
            return "".join(self.status)
        self.log("operation %s%s" % (cmd, body))
        return ""

    def reply(self, frame):
        """frame: the bytes from STX to BCC; returns the bytes to send back, or None."""
        text = frame[1:-2].decode("ascii", "replace")
        if bcc(frame[1:-1]) != frame[-1]:
            self.log("<- %s (bad BCC, no answer)" % text)
            return None
        self.log("<- %s" % text)
        data = self.answer(text)
        if data is None:
            self.log("   (not for this unit, no answer)")
            return None
        code, data = ("1100", "") if data is False else ("0000", data)
        body = ("%02d0000%s%s%s" % (self.number, text[5:9], code, data)).encode("ascii") + bytes([ETX])
        self.log("-> %s" % body[:-1].decode("ascii"))
        return bytes([STX]) + body + bytes([bcc(body)])


def main():
    link, datafile = sys.argv[1], sys.argv[2]
    out = open(sys.argv[3], "a") if len(sys.argv) > 3 else sys.stdout

    def log(line):
        out.write(line + "\n")
        out.flush()

    unit = Unit(datafile, log)
    master, slave = pty.openpty()
    tty.setraw(slave)
    if os.path.lexists(link):
        os.remove(link)
    os.symlink(os.ttyname(slave), link)
    signal.signal(signal.SIGTERM, lambda *a: sys.exit(0))
    log("unit %d on %s" % (unit.number, link))
    buf = b""
    try:
        while True:
            select.select([master], [], [])
            buf += os.read(master, 4096)
            while STX in buf:
                buf = buf[buf.index(STX):]
                end = buf.find(ETX)
                if end < 0 or len(buf) < end + 2:
                    break
                frame, buf = buf[:end + 2], buf[end + 2:]
                answer = unit.reply(frame)
                if answer:
                    os.write(master, answer)
    except KeyboardInterrupt:
        pass
    finally:
        os.remove(link)


if __name__ == "__main__":
    main()
