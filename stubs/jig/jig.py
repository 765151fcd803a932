#!/usr/bin/env python3
"""Stand-in for the jig's two serial controllers (a device, not rebuilt here).

For each port n (0, 1) a socat pty pair links /dev/ttyUSB<n>, which Mono's SerialPort lists, to a
small device process. Like the controllers, the device keeps sending `[solState 1]` CR LF, here
every 40 ms: when nothing is buffered, Mono's SerialPort.ReadExisting waits only the program's
50 ms ReadTimeout and throws, where .NET returns "". While no program has the port open, only the
last second of frames stays queued. It appends every command it receives (`[setsolch n,s]`) to
FOLDER/port<n>.log, and it sends each line that a person or a
test puts into the file FOLDER/in<n> (e.g. `[getdnsol 5]`), CR LF terminated. When the
program opens or closes the port, `opened` or `closed` goes to the log.

    python3 stubs/jig/jig.py FOLDER      (as root, to make the links in /dev)
"""
import os, re, select, signal, subprocess, sys, time

def holders(pts):
    """Processes other than socat and this device that have the port open."""
    mine = {str(os.getpid()), str(os.getppid())}
    found = 0
    for pid in filter(str.isdigit, os.listdir("/proc")):
        if pid in mine:
            continue
        try:
            fds = os.listdir("/proc/%s/fd" % pid)
        except OSError:
            continue
        for fd in fds:
            try:
                found += os.readlink("/proc/%s/fd/%s" % (pid, fd)) == pts
            except OSError:
                pass
    return found

def device(n, folder):
    log = open(os.path.join(folder, "port%d.log" % n), "a", buffering=1)
    inbox = os.path.join(folder, "in%d" % n)
    pts = os.path.realpath("/dev/ttyUSB%d" % n)
    pending, next_status, queued, was_open = b"", 0.0, 0, False
    while True:
        if select.select([0], [], [], 0.01)[0]:
            data = os.read(0, 4096)
            if not data:
                return
            *lines, pending = re.split(rb"[\r\n]", pending + data)
            for line in lines:
                if line.strip():
                    log.write(line.decode(errors="replace") + "\n")
        if time.monotonic() < next_status:
            continue
        next_status = time.monotonic() + 0.04
        is_open = holders(pts) > 0
        if is_open != was_open:
            log.write("opened\n" if is_open else "closed\n")
            was_open, queued = is_open, 0
        if is_open or queued < 25:
            os.write(1, b"[solState 1]\r\n")
            queued += 1
        if os.path.exists(inbox):
            taken = inbox + ".taken"
            os.rename(inbox, taken)
            with open(taken) as frames:
                for frame in frames.read().splitlines():
                    if frame.strip():
                        os.write(1, frame.strip().encode() + b"\r\n")
            os.remove(taken)

def main():
    if sys.argv[1] == "--device":
        device(int(sys.argv[2]), sys.argv[3])
        return
    folder = os.path.abspath(sys.argv[1])
    if any(os.path.lexists("/dev/ttyUSB%d" % n) for n in (0, 1)):
        sys.exit("/dev/ttyUSB0 or /dev/ttyUSB1 is there already: is another stand-in running?")
    os.makedirs(folder, exist_ok=True)
    me = os.path.abspath(__file__)
    pairs = [subprocess.Popen(["socat", "pty,raw,echo=0,link=/dev/ttyUSB%d" % n,
                               "EXEC:%s --device %d %s" % (me, n, folder)]) for n in (0, 1)]
    def stop(*_):
        for n, socat in enumerate(pairs):
            socat.terminate()
            socat.wait()
            if os.path.lexists("/dev/ttyUSB%d" % n):
                os.remove("/dev/ttyUSB%d" % n)
        sys.exit(0)
    signal.signal(signal.SIGTERM, stop)
    signal.signal(signal.SIGINT, stop)
    while True:
        signal.pause()

main()
