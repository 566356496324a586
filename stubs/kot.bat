#!/bin/sh
# Stand-in for the KOT printer: appends kot.txt, written beside the program, to spool.txt there.
cd "$(dirname "$0")" && cat kot.txt >> spool.txt
