#!/bin/bash
# Sourced by start.sh and test.sh: a virtual screen (Xvfb :99) when there is no display.
if [ -z "$DISPLAY" ]; then
  export DISPLAY=:99
  xdpyinfo >/dev/null 2>&1 || { Xvfb :99 -screen 0 1280x1024x24 -noreset >/dev/null 2>&1 & sleep 2; }
fi
export LANG=es_ES.UTF-8
