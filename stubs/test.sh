#!/bin/bash
# The README's test command: starts the database stand-in, then builds both programs and runs the tests under
# Xvfb and Mono, with the ALSA null device as the sound card.
set -e
cd "$(dirname "$0")/.."
bash stubs/db/start.sh
export OLEDB_DATA_SOURCE=127.0.0.1:${DB_PORT:-3306} LANG=ja_JP.UTF-8 MONO_IOMAP=all ALSA_CONFIG_PATH=$PWD/stubs/sound/asound.conf
xvfb-run -a -s "-screen 0 1280x1024x24" dotnet test tests/tests.vbproj "$@"
