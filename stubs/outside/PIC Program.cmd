#!/bin/sh
# Stand-in for the host controller (PIC) programming script, not part of ModConfig: Program host
# and Program All run it from the working folder; this one only says so and ends.
echo "PIC Program stand-in: host controller asked to be programmed${*:+ with: $*}"
