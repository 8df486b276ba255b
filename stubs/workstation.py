#!/usr/bin/env python3
# Stand-in for the workstation program (another host, which the server commands): listens on the
# workstation port on this machine and prints each command it receives.
# Usage: python3 stubs/workstation.py [port]   (the server's WorkstationPort setting, 7200 by default)
import socket
import sys

port = int(sys.argv[1]) if len(sys.argv) > 1 else 7200
with socket.create_server(("127.0.0.1", port)) as server:
    print("workstation stand-in listening on 127.0.0.1:%d" % port, flush=True)
    while True:
        conn, _ = server.accept()
        with conn:
            data = b"".join(iter(lambda: conn.recv(4096), b""))
        print(data.decode("ascii", "replace"), flush=True)
