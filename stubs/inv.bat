#!/bin/sh
# Stand-in for the bill printer: appends inv.txt, written beside the program, to spool.txt there.
cd "$(dirname "$0")" && cat inv.txt >> spool.txt
