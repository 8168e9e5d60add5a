#!/usr/bin/env bash
# Stand-in for the render program whose priority the "Render Priority" buttons set: that host
# program is not on this machine. It runs the system's sleep under a name that Form1 looks for
# (Render unless another is given), since Mono takes ProcessName from the executable file's name.
# Usage: stubs/render.sh [NAME]   (stop it with kill)
set -e
dir=$(mktemp -d)
cp "$(command -v sleep)" "$dir/${1:-Render}"
exec "$dir/${1:-Render}" infinity
