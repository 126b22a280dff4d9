#!/usr/bin/env python3
"""Stand-in for the mail server HsUtil.EMailF1 sends through (no mail leaves this machine).
A plain SMTP sink on 127.0.0.1: it takes every message (no TLS, any or no AUTH PLAIN/LOGIN) and
saves it as <n>.eml in a folder.  Usage: python3 smtp_sink.py [port=2525] [folder=/tmp/smtp_sink]"""
import asyncio, os, sys, time

PORT = int(sys.argv[1]) if len(sys.argv) > 1 else 2525
DIR = sys.argv[2] if len(sys.argv) > 2 else "/tmp/smtp_sink"


async def session(reader, writer):
    async def send(line):
        writer.write((line + "\r\n").encode()); await writer.drain()
    await send("220 smtp_sink ready")
    try:
        while True:
            line = await reader.readline()
            if not line:
                break
            cmd = line.decode("utf-8", "replace").strip()
            verb = cmd.split(" ", 1)[0].upper()
            if verb == "EHLO":
                writer.write(b"250-smtp_sink\r\n250-AUTH PLAIN LOGIN\r\n"); await send("250 8BITMIME")
            elif verb == "HELO":
                await send("250 smtp_sink")
            elif verb == "AUTH":
                parts = cmd.split()
                if len(parts) >= 2 and parts[1].upper() == "LOGIN":
                    steps = 2 if len(parts) == 2 else 1
                    for _ in range(steps):
                        await send("334 ")
                        await reader.readline()
                elif len(parts) == 2:
                    await send("334 "); await reader.readline()
                await send("235 ok")
            elif verb == "DATA":
                await send("354 end with .")
                data = []
                while True:
                    l = await reader.readline()
                    if not l or l in (b".\r\n", b".\n"):
                        break
                    data.append(l[1:] if l.startswith(b"..") else l)
                os.makedirs(DIR, exist_ok=True)
                name = os.path.join(DIR, "%d-%d.eml" % (time.time_ns(), os.getpid()))
                with open(name, "wb") as f:
                    f.writelines(data)
                await send("250 queued")
            elif verb == "QUIT":
                await send("221 bye"); break
            elif verb in ("MAIL", "RCPT", "RSET", "NOOP"):
                await send("250 ok")
            else:
                await send("502 not implemented")
    finally:
        writer.close()


async def main():
    server = await asyncio.start_server(session, "127.0.0.1", PORT)
    async with server:
        await server.serve_forever()

asyncio.run(main())
