#!/usr/bin/env python3
"""Stand-in for the 48 x 8 LED board, which these machines lack.

Makes a pseudo-terminal pair with socat and puts the program's end at stubs/board.tty: name
that path in 設定 → 通信ポートの設定 (the program needs ptymodem.so preloaded to open it).
Reads the other end and, for every 48 bytes received, prints the pattern as the board shows
it: 8 lines of 48 cells, top row first, lit cells '#' and dark ones '.'. Each byte is one
column, the bottom row bit 0 and the top row bit 7, as Form1.download packs it.
Keeps listening until stopped (Ctrl+C).
"""
import os
import signal
import subprocess
import sys
import time

PORT = os.path.join(os.path.dirname(os.path.abspath(__file__)), "board.tty")
WIDTH, HEIGHT = 48, 8


def show(columns):
    for row in range(HEIGHT):
        bit = HEIGHT - 1 - row
        print("".join("#" if column >> bit & 1 else "." for column in columns))
    print(flush=True)


def main():
    signal.signal(signal.SIGTERM, lambda signum, frame: sys.exit(0))
    if os.path.lexists(PORT):
        os.unlink(PORT)
    socat = subprocess.Popen(["socat", "-u", f"PTY,link={PORT},raw,echo=0", "STDOUT"], stdout=subprocess.PIPE)
    while not os.path.exists(PORT):
        time.sleep(0.05)
    print(f"board: listening on {PORT}", flush=True)
    received = b""
    try:
        while True:
            data = os.read(socat.stdout.fileno(), 4096)
            if not data:
                break
            received += data
            while len(received) >= WIDTH:
                show(received[:WIDTH])
                received = received[WIDTH:]
    except KeyboardInterrupt:
        pass
    finally:
        socat.terminate()


if __name__ == "__main__":
    main()
