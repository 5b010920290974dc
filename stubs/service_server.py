#!/usr/bin/env python3
"""Stand-in for the customer-service server service.vendor.example, which can't be had here.

  service_server.py PORT [--answer grain|software]

Listens on 127.0.0.1:PORT, prints each 50-byte diagnostic packet that the program sends, decoded
by the layout of service.send_diag_data, and with --answer sends back one 50-byte packet whose byte
36 asks for grain (1) or software (2) service.
"""
import argparse
import socketserver

BUTTONS = ("left", "right", "down", "up", "on", "center")


def decode(p):
    """The readings of one packet, as the program's Diagnostics tab shows them."""
    low_first = lambda i: p[i + 1] * 256 + p[i]
    high_first = lambda i: p[i] * 256 + p[i + 1]
    pressed = [name for i, name in enumerate(BUTTONS) if p[10 + i]]
    return (f"type {p[36]} serial {high_first(31)} date {p[34]}/{p[33]}/{p[35]}"
            f" software {high_first(28)}.{p[30]} grain {high_first(25)}.{p[27]}"
            f" cell {low_first(2)} cell adjust {p[16]} cell ref {low_first(4)}"
            f" cell temp {low_first(0) / 10:.1f}C system bat {low_first(8)}"
            f" backlight bat {low_first(6)} high offset {p[17]} high ref {high_first(18)}"
            f" open offset {p[20]} open ref {high_first(21)} temp ref {high_first(23)}"
            f" buttons {','.join(pressed) or 'none'}")


class Service(socketserver.BaseRequestHandler):
    def handle(self):
        print(f"connected: {self.client_address[0]}", flush=True)
        answer = self.server.answer
        packet = b""
        while True:
            data = self.request.recv(4096)
            if not data:
                break
            packet += data
            while len(packet) >= 50:
                print(decode(packet[:50]), flush=True)
                packet = packet[50:]
                if answer:
                    reply = bytearray(50)
                    reply[36] = answer
                    self.request.sendall(reply)
                    print(f"answered: service {answer}", flush=True)
                    answer = 0
        print("disconnected", flush=True)


def main():
    parser = argparse.ArgumentParser(description=__doc__.splitlines()[0])
    parser.add_argument("port", type=int)
    parser.add_argument("--answer", choices=("grain", "software"))
    args = parser.parse_args()
    socketserver.ThreadingTCPServer.allow_reuse_address = True
    with socketserver.ThreadingTCPServer(("127.0.0.1", args.port), Service) as server:
        server.answer = {"grain": 1, "software": 2}.get(args.answer, 0)
        server.serve_forever()


if __name__ == "__main__":
    main()
