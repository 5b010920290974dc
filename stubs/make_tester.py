#!/usr/bin/env python3
"""Writes a state file for the tester stand-in (stubs/ahid/ahid.c), or a grain-scale update image.

  make_tester.py state tester.bin --software-model 1201 --software-version 12 --grain-model 3301
      --grain-version 5 --serial 4242 --date 12/15/26 --language 1 --charset 1
      --grain WHEAT:120:-3:13.5 --grain BARLEY:7:2:11.0 --first JOHN --last SMITH
  make_tester.py image 3301.BIN --grain-model 3301 --grain-version 6 --grain ...

A state file is 65,536 bytes of EEPROM and then the factory block; an image is the EEPROM alone.
Grains are numbered 1..n in the order given, and all of them are enabled.
"""
import argparse

GREEK = (" ΑΒΓΔΕΖΗΘΙΚΛΜΝΞΟΠΡΣΤΥΦΧΨΩABCDEFGHIJKLMNOPQRSTUVWXYZ0123456789"
         "\"#%'()*+,-.:<=>° /")
RUSSIAN = (" АБВГДЕЁЖЗИЙКЛМНОПРСТУФХЦЧШЩЪЬЗЮЫЯABCDEFGHIJKLMNOPQRSTUVWXYZ0123456789"
           "\"#%'()*+,-.:<=>° ")
NAME, ORDER, COUNT, MODEL = 33319, 33371, 65499, 65506


def text(value, charset, length=16):
    """The tester's character values of value, space padded."""
    value = value.upper().ljust(length)[:length]
    if charset == 1:
        return value.encode("ascii")
    table = GREEK if charset == 2 else RUSSIAN
    return bytes(table.index(c) for c in value)


def grain(spec):
    name, times, calibration, average = spec.split(":")
    return name, int(times), int(calibration), round(float(average) * 10)


def main():
    parser = argparse.ArgumentParser(description=__doc__.splitlines()[0])
    parser.add_argument("kind", choices=("state", "image"))
    parser.add_argument("file")
    parser.add_argument("--software-model", type=int, default=1201)
    parser.add_argument("--software-version", type=int, default=12)
    parser.add_argument("--grain-model", type=int, default=3301)
    parser.add_argument("--grain-version", type=int, default=5)
    parser.add_argument("--serial", type=int, default=1)
    parser.add_argument("--date", default="1/1/26", help="month/day/year")
    parser.add_argument("--language", type=int, default=1)
    parser.add_argument("--charset", type=int, default=1, help="1 ASCII, 2 Greek, 3 Russian")
    parser.add_argument("--grain", type=grain, action="append", default=[],
                        help="NAME:TIMES:CALIBRATION:AVERAGE")
    parser.add_argument("--first", default="")
    parser.add_argument("--last", default="")
    args = parser.parse_args()

    eeprom = bytearray(65536)
    for k, (name, times, calibration, average) in enumerate(args.grain):
        eeprom[32 * k:32 * k + 22] = (bytes([k + 1]) + text(name, args.charset)
                                      + times.to_bytes(2, "big")
                                      + calibration.to_bytes(1, "big", signed=True)
                                      + average.to_bytes(2, "big"))
    n = len(args.grain)
    eeprom[NAME:NAME + 32] = text(args.first, args.charset) + text(args.last, args.charset)
    for language in range(7):
        block = ORDER + 52 * language
        eeprom[block:block + n + 2] = bytes(range(1, n + 1)) + bytes([51, 52])
        eeprom[COUNT + language] = n
    eeprom[MODEL:MODEL + 3] = args.grain_model.to_bytes(2, "big") + bytes([args.grain_version])

    data = bytes(eeprom)
    if args.kind == "state":
        month, day, year = (int(part) for part in args.date.split("/"))
        data += (args.software_model.to_bytes(2, "big") + bytes([args.software_version])
                 + args.serial.to_bytes(2, "big")
                 + bytes([month, day, year, args.language, args.charset]))
    with open(args.file, "wb") as out:
        out.write(data)


if __name__ == "__main__":
    main()
