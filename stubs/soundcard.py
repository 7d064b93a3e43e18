#!/usr/bin/env python3
"""Stand-in for a sound card's output (see asound.conf beside this file).

Reads one played sound as a WAV stream on standard input and appends its samples to the file
named as the argument, no faster than they would play, so that the player takes as long as on
a real card and a looping alarm does not fill the disk.
"""
import fcntl
import struct
import sys
import time

small_pipe = False
src = sys.stdin.buffer
header = src.read(44)
byte_rate = max(struct.unpack("<I", header[28:32])[0], 1) if len(header) == 44 else 1
with open(sys.argv[1], "ab") as out:
    start, written = time.time(), 0
    while True:
        data = src.read(max(byte_rate // 20, 1))
        if not data:
            break
        out.write(data)
        out.flush()
        written += len(data)
        if not small_pipe:  # F_SETPIPE_SZ, once the pipe holds little: keep the player near the pace
            try:
                small_pipe = fcntl.fcntl(0, 1031, 4096) > 0
            except OSError:
                pass
        time.sleep(max(0.0, start + written / byte_rate - time.time()))
